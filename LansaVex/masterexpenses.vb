' Holds one master expense, which is a vendor invoice recorded against an ocean master shipment,
' and also reads and writes these records through MySQL stored procedures. Each data method calls
' connect(), points a new MySqlCommand at the shared _cn, and binds parameters from this
' instance's properties or from its arguments. Row results are mapped into new masterexpenses
' objects through the positional optional constructor. On an exception, each method shows a MsgBox
' and returns Nothing, False or 0. A Finally block closes the connection every time. Callers must
' set the properties a method reads, such as oceanmaster, user, client, vendor and vendortype,
' before they call it.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' This represents the entity masterexpenses
''' </summary>
<Serializable> Public Class masterexpenses

    ''' <summary>
    ''' Defaults to 0 for a record not yet saved. addmasterexpenses returns a new object whose only
    ''' value is the id the database produced. reimbursed, addSupplementaryinvoice,
    ''' editmasterexpenses and deletemasterexpenses use this id to pick the row.
    ''' </summary>
    Private _masterexpenseid As Integer
    Private _oceanmaster As OceanMaster
    Private _client As client
    Private _masterinvoiceamount As Decimal
    Private _masterinvoicenumber As String
    Private _masterinvoicedate As Date
    Private _user As User
    Private _notes As String
    ''' <summary>
    ''' Filled from the amountreimbursed column by both selectmasterexpensesList1 overloads, where a
    ''' NULL becomes 0.
    ''' </summary>
    Private _reimburseamount As Decimal
    Private _invoicetype As String
    ''' <summary>
    ''' Typed as Object because the vendor can be a shippingline or a shippingagent, depending on
    ''' _vendortype. Several readers also put other values in this slot through the ninth
    ''' constructor argument, such as a total paid or a disbursement tax.
    ''' </summary>
    Private _vendor As Object
    ''' <summary>
    ''' Picks the vendor kind. addmasterexpenses and the vendor IIf mappings treat "s" as
    ''' shippingline and any other value as shippingagent. selectmasterexpensesList instead checks
    ''' for "a" to choose shippingagent.
    ''' </summary>
    Private _vendortype As Char
    ''' <summary>
    ''' Set only by the constructor, because the property is read-only. The read methods use it to
    ''' carry an amount due, an expenses-due total or a deposit inside a containerdeposit.
    ''' </summary>
    Private _deposit As containerdeposit
    Private _chequenumber As String
    Private _paymode As String
    ''' <summary>
    ''' Set only by selectmasterexpensesList1(Date, Date), which stores the house bill of lading
    ''' here.
    ''' </summary>
    Private _norrarix As norrarix

    Property masterexpenseid() As Integer
        Get
            Return _masterexpenseid
        End Get
        Set(ByVal Value As Integer)
            _masterexpenseid = Value
        End Set
    End Property
    Property client() As client
        Get
            Return _client
        End Get
        Set(ByVal Value As client)
            _client = Value
        End Set
    End Property
    Property Norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal Value As norrarix)
            _norrarix = Value
        End Set
    End Property
    Property oceanmaster() As OceanMaster
        Get
            Return _oceanmaster
        End Get
        Set(ByVal Value As OceanMaster)
            _oceanmaster = Value
        End Set
    End Property
    Property masterinvoiceamount() As Decimal
        Get
            Return _masterinvoiceamount
        End Get
        Set(ByVal Value As Decimal)
            _masterinvoiceamount = Value
        End Set
    End Property
    Property reimburseamount() As Decimal
        Get
            Return _reimburseamount
        End Get
        Set(ByVal Value As Decimal)
            _reimburseamount = Value
        End Set
    End Property


    Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property
    Property masterinvoicenumber() As String
        Get
            Return _masterinvoicenumber
        End Get
        Set(ByVal Value As String)
            _masterinvoicenumber = Value
        End Set
    End Property
    Property masterinvoicedate() As Date
        Get
            Return _masterinvoicedate
        End Get
        Set(ByVal Value As Date)
            _masterinvoicedate = Value
        End Set
    End Property
    Property notes() As String
        Get
            Return _notes
        End Get
        Set(ByVal Value As String)
            _notes = Value
        End Set
    End Property
    ReadOnly Property invoicetype() As String
        Get
            Return _invoicetype
        End Get
    End Property
    Property vendortype() As Char
        Get
            Return _vendortype
        End Get
        Set(ByVal Value As Char)
            _vendortype = Value
        End Set
    End Property
    ''' <summary>
    ''' Callers must store an object that matches vendortype before they call addmasterexpenses. A
    ''' mismatch makes the CType there throw, which ends in a MsgBox and a Nothing result.
    ''' </summary>
    Property vendor() As Object
        Get
            Return _vendor
        End Get
        Set(ByVal Value As Object)
            _vendor = Value
        End Set
    End Property
    ''' <summary>
    ''' No setter exists, so a deposit can only be given when the object is constructed.
    ''' </summary>
    ReadOnly Property deposit() As containerdeposit
        Get
            Return _deposit
        End Get
    End Property
    Property chequenumber() As String
        Get
            Return _chequenumber
        End Get
        Set(ByVal value As String)
            _chequenumber = value
        End Set
    End Property
    Property paymode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional and positional. The reader methods skip slots with bare commas,
    ''' so changing the order of these parameters would move values into the wrong fields across
    ''' every mapping. The order is: id, amount, oceanmaster, user, invoice number, date, notes,
    ''' vendortype, vendor, deposit, cheque number, paymode, reimburse amount, norrarix. A date left
    ''' as Nothing becomes Date.MinValue, and a Char left as Nothing becomes the character with code
    ''' 0.
    ''' </summary>
    Sub New(Optional ByVal pmasterexpenseid As Integer = 0, Optional ByVal pmasterinvoiceamount As Decimal = 0.0, _
           Optional ByVal poceanmaster As OceanMaster = Nothing, Optional ByVal puser As User = Nothing, _
           Optional ByVal pmasterinvoicenumber As String = "", Optional ByVal pmasterinvoicedate As Date = Nothing, _
           Optional ByVal pnotes As String = "", Optional ByVal pvendortype As Char = Nothing, Optional ByVal pvendor As Object = Nothing, _
           Optional ByVal pdeposit As containerdeposit = Nothing, Optional pchequenumber As String = "", Optional ppaymode As String = "", Optional ByVal preimburseamount As Decimal = 0.0, Optional ByVal pNorrarix As norrarix = Nothing)
        _masterexpenseid = pmasterexpenseid
        _masterinvoiceamount = pmasterinvoiceamount
        _oceanmaster = poceanmaster
        _user = puser
        _masterinvoicenumber = pmasterinvoicenumber
        _masterinvoicedate = pmasterinvoicedate
        _notes = pnotes
        _vendortype = pvendortype
        _vendor = pvendor
        _deposit = pdeposit
        _chequenumber = pchequenumber
        _paymode = ppaymode
        _reimburseamount = preimburseamount
        ' This assigns through the property setter, which stores the value in _norrarix just as
        ' a direct field assignment would.
        Me.Norrarix = pNorrarix
    End Sub
    ''' <summary>
    ''' Inserts this expense through addmasterexpense and returns a new object holding only the
    ''' generated id. Only the invoice number, the master id, the user id, the vendor type and the
    ''' vendor id are sent. oceanmaster and user must not be Nothing, or reading their ids throws.
    ''' </summary>
    Function addmasterexpenses() As masterexpenses
        Dim lcomm As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False, no command runs, the Connection stays Nothing, and the
            ' method falls through to the final Return Nothing.
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmasterexpense"
                    'input parameters

                    .Parameters.AddWithValue("pinvoicenumber", masterinvoicenumber)
                    .Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("puserid", user.userid)

                    .Parameters.AddWithValue("pvendortype", vendortype)
                    ' An exact "s" sends the shippingline id. Any other character, including the
                    ' default code-0 Char, casts vendor to shippingagent, so a vendor of the other
                    ' type throws an InvalidCastException.
                    If CStr(vendortype) = "s" Then
                        .Parameters.AddWithValue("pvendorid", CType(vendor, shippingline).shippinglineid)
                    Else
                        .Parameters.AddWithValue("pvendorid", CType(vendor, shippingagent).shippingagentid)
                    End If
                    'output parameters
                    .Parameters.Add("pmasterexpenseid", MySqlDbType.Int32)
                    ' The output parameter is declared before execution, and its value can only be
                    ' read after ExecuteNonQuery returns.
                    .Parameters("pmasterexpenseid").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()
                    ' Only the id is copied into the result. Callers that need the other fields
                    ' must keep using this instance.
                    Dim msexpenses As New masterexpenses(CInt(.Parameters("pmasterexpenseid").Value))
                    Return msexpenses

                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            ' Finally also runs after the Return inside Try, so the connection closes on success,
            ' on error and when connect() fails. Connection is Nothing only when connect()
            ' returned False, because it is assigned only inside the If.
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        ' Reached only when connect() returned False, because every other path has already
        ' returned.
        Return Nothing
    End Function
    Function searchmasterexpenses(ByVal sql As String) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    ' spart starts empty so the first word group gets no leading ") or (". From
                    ' the second word on, it closes the previous group and opens the next.
                    Dim spart As String = ""
                    Dim cpart As String = ""
                    Dim lsql As String = ""
                    ' These three column names are joined into the SQL text as they stand, so each
                    ' must exist in the queried table.
                    Dim atts() As String = {"masterexpenses", "masterexpensesoceanmaster.oceanmasterid", "masterexpensesfax"}
                    ' A Nothing argument makes Trim throw, which the Catch turns into a MsgBox and
                    ' a Nothing result.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim n As Integer = 0
                    For Each word As String In words
                        ' cpart resets to empty for each word, so the first column in a group gets
                        ' no leading " or ".
                        lsql += spart
                        cpart = ""
                        ' Each word gets its own parameter, so user text is never concatenated
                        ' into the SQL; only the fixed column names in atts are. Each value is
                        ' wrapped in % for a substring match. Extra spaces are dropped, so only a
                        ' blank search gives an empty word, and "%%" then matches every non-null
                        ' value.
                        .Parameters.AddWithValue("@word" & n, "%" & word & "%")
                        For Each att As String In atts
                            lsql += cpart & att & " like @word" & n
                            cpart = " or "

                        Next
                        spart = ") or ("
                        n += 1
                    Next
                    ' The doubled parentheses close the opening "(" of the first group together
                    ' with the last group that the loop left open.
                    lsql = "select * from masterexpensess where ((" & lsql & "))"
                    .CommandText = lsql
                    .CommandType = CommandType.Text

                    Dim freights As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read
                        ' The row values fill the first seven constructor slots in the order
                        ' written here. The clientid and tax columns are checked for DBNull before
                        ' conversion, and a DBNull becomes a single space.
                        Dim client As New masterexpenses(CInt(dr("masterexpenseid")), CDec(dr("masterexpenseschargedescription")), dr("clientmasterinvoiceamount"), dr("masterexpensesoceanmaster.oceanmasterid"), CStr(IIf(dr("masterexpensesclientid") Is DBNull.Value, " ", dr("masterexpensesclientid"))), CDate(IIf(dr("masterexpensestax") Is DBNull.Value, " ", dr("masterexpensestax"))), CStr(dr("masterexpenseschargetype")))
                        freights.Add(client)
                    Loop
                    ' The reader is closed before returning, because the connection cannot run
                    ' another command while a reader is open.
                    dr.Close()
                    Return freights
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Lists the expenses of the current oceanmaster, which must be set. OceanMaster gets its id,
    ''' the bill of lading as the fifth argument and the container number as the twenty-second. The
    ''' row's status character goes into vendortype, the total paid into vendor, and the amount due
    ''' into deposit. Callers therefore read those values from these properties.
    ''' </summary>
    Function selectmasterexpenses() As ArrayList
        Dim lcomm As New MySqlCommand
        Dim mdr As MySqlDataReader
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpenses"
                    .Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    mdr = .ExecuteReader
                    Dim masterexpenses1 As New ArrayList
                    ' CChar keeps only the first character of masterinvoicestatus. A DBNull in any
                    ' column read here makes its conversion throw and abandons the whole list.
                    Do While mdr.Read
                        Dim MSEXPENSES As New masterexpenses(CInt(mdr("masterexpenseid")), CDec(mdr("masterinvoiceamount")), New OceanMaster(CInt(mdr("oceanmasterid")), , , , CStr(mdr("billoflading")), , , , , , , , , , , , , , , , , CStr(mdr("containernumber"))), _
                                                             New User(CInt(mdr("masterexpenseuserid"))), CStr(mdr("masterinvoicenumber")), CDate(mdr("masterinvoicedate")), CStr(mdr("masterinvoicenotes")), CChar(mdr("masterinvoicestatus")), mdr("mastertotalamountpaid"), New containerdeposit(, CDec(mdr("masteramountdue"))))
                        masterexpenses1.Add(MSEXPENSES)
                    Loop

                    mdr.Close()
                    Return masterexpenses1
                End With

            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the expenses for one bill of lading through selectExpensesbybilloflading, and fills
    ''' vendor with a real vendor object rather than a total.
    ''' </summary>
    Function selectmasterexpenses4Refund(ByVal bl As String) As ArrayList
        Dim lcomm As New MySqlCommand
        Dim mdr As MySqlDataReader
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpensesbybilloflading"
                    .Parameters.AddWithValue("pbilloflading", bl)
                    mdr = .ExecuteReader
                    Dim masterexpenses1 As New ArrayList
                    Do While mdr.Read
                        ' IIf evaluates both branches, so each row builds both a shippingline and
                        ' a shippingagent from vendorid. Only the one chosen by vendortype = "s"
                        ' is kept.
                        Dim MSEXPENSES As New masterexpenses(CInt(mdr("masterexpenseid")), CDec(mdr("masterinvoiceamount")), New OceanMaster(CInt(mdr("oceanmasterid")), , , , CStr(mdr("billoflading")), , , , , , , , , , , , , , , , , CStr(mdr("containernumber"))), _
                                                             New User(CInt(mdr("masterexpenseuserid"))), CStr(mdr("masterinvoicenumber")), CDate(mdr("masterinvoicedate")), CStr(mdr("masterinvoicenotes")), CChar(mdr("vendortype")), IIf(mdr("vendortype") = "s", New shippingline(CInt(mdr("vendorid"))), New shippingagent(CInt(mdr("vendorid")))))
                        masterexpenses1.Add(MSEXPENSES)
                    Loop

                    mdr.Close()
                    Return masterexpenses1
                End With

            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Marks this expense as reimbursed through the reimburse procedure, using masterexpenseid.
    ''' When connect() returns False, the function ends without a Return and yields False, the
    ''' default Boolean.
    ''' </summary>
    Function reimbursed() As Boolean
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "reimburse"
                    .Parameters.AddWithValue("pmasterexpenseid", masterexpenseid)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return False
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns summary rows for the current oceanmaster, usually one object per row, with id 0 and
    ''' no invoice details. totalexpenses goes into masterinvoiceamount, expensespaid into vendor as
    ''' the ninth argument, and expensesdue into deposit. Each NULL becomes 0.
    ''' </summary>
    Function totalexpenses() As ArrayList
        Dim lcomm As New MySqlCommand
        Dim mdr As MySqlDataReader
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalexpenses"
                    .Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    mdr = .ExecuteReader
                    Dim masterexpenses1 As New ArrayList
                    Do While mdr.Read
                        ' CDate(Nothing) gives Date.MinValue, so the summary objects carry that
                        ' date rather than a real invoice date.
                        Dim MSEXPENSES As New masterexpenses(0, CDec(IIf(mdr("totalexpenses") Is DBNull.Value, 0, mdr("totalexpenses"))), , , "", CDate(Nothing), "", , IIf(mdr("expensespaid") Is DBNull.Value, 0, mdr("expensespaid")), New containerdeposit(, CDec(IIf(mdr("expensesdue") Is DBNull.Value, 0, mdr("expensesdue")))))
                        masterexpenses1.Add(MSEXPENSES)
                    Loop

                    mdr.Close()
                    Return masterexpenses1
                End With

            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the rows that selectopenmasterexpenses returns for one vendor, given as an id and a
    ''' type. The row mapping matches selectmasterexpenses(), so the status lands in vendortype, the
    ''' total paid in vendor and the amount due in deposit.
    ''' </summary>
    Function selectopenmasterexpenses(ByVal vt As Char, ByVal _vendorid As Integer) As ArrayList
        Dim lcomm As New MySqlCommand
        Dim mdr As MySqlDataReader
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenmasterexpenses"
                    .Parameters.AddWithValue("pvendorid", _vendorid)
                    .Parameters.AddWithValue("pvendortype", vt)
                    mdr = .ExecuteReader
                    Dim masterexpenses1 As New ArrayList
                    Do While mdr.Read
                        Dim MSEXPENSES As New masterexpenses(CInt(mdr("masterexpenseid")), CDec(mdr("masterinvoiceamount")), New OceanMaster(CInt(mdr("oceanmasterid")), , , , CStr(mdr("billoflading")), , , , , , , , , , , , , , , , , CStr(mdr("containernumber"))), _
                                                             New User(CInt(mdr("masterexpenseuserid"))), CStr(mdr("masterinvoicenumber")), CDate(mdr("masterinvoicedate")), CStr(mdr("masterinvoicenotes")), CChar(mdr("masterinvoicestatus")), mdr("mastertotalamountpaid"), New containerdeposit(, CDec(mdr("masteramountdue"))))
                        masterexpenses1.Add(MSEXPENSES)
                    Loop

                    mdr.Close()
                    Return masterexpenses1
                End With

            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls selectpackagemasterexpenses with no parameters, so every row it returns is mapped.
    ''' </summary>
    Function selectpackagemasterexpenses() As ArrayList
        Dim lcomm As New MySqlCommand
        Dim mdr As MySqlDataReader
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagemasterexpenses"

                    mdr = .ExecuteReader
                    Dim masterexpenses1 As New ArrayList
                    Do While mdr.Read
                        ' Seven row values fill the first seven constructor slots in order. No
                        ' DBNull checks are made, so a NULL in any of these columns throws and the
                        ' method returns Nothing.
                        Dim client As New masterexpenses(CInt(mdr("masterexpenseid")), CDec(mdr("chargedescription")), mdr("amount"), mdr("oceanmaster.oceanmasterid"), CStr(mdr("clientid")), CDate(mdr("tax")), CStr(mdr("chargetype")))
                        masterexpenses1.Add(client)
                    Loop

                    mdr.Close()
                    Return masterexpenses1
                End With

            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates this expense and passes debit and credit account details, a bank id and a bill of
    ''' lading to editmasterexpenses. client and user must be set, because their ids are read. The
    ''' argument order differs between the two sides: the debit type comes before the debit name,
    ''' but the credit name comes before the credit type. Callers must follow the signature.
    ''' </summary>
    Function editmasterexpenses(ByVal hseid As Integer, ByVal DrAccID As Integer, ByVal DrAccItemID As Int16, ByVal DracctType As String, ByVal DrAccName As String, ByVal CrAccID As Integer, ByVal CrAccItemID As Int16, ByVal CrAccName As String, ByVal CracctType As String, ByVal bnkID As Int16, ByVal bl As String) As Boolean
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmasterexpenses"
                    .Parameters.AddWithValue("pinvoiceid", masterexpenseid)
                    .Parameters.AddWithValue("pinvoicedate", masterinvoicedate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", masterinvoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", masterinvoiceamount)
                    .Parameters.AddWithValue("pchequenumber", chequenumber)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pcustomerid", client.clientid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountName", DrAccName)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountName", CrAccName)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    .Parameters.AddWithValue("pBL", bl)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return False
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Works the same as the shorter overload, but also sends the quantity-charge flag, the
    ''' exchange rate and the currency id to the same procedure. The two overloads therefore pass
    ''' different parameter sets under one procedure name.
    ''' </summary>
    Function editmasterexpenses(ByVal hseid As Integer, ByVal DrAccID As Integer, ByVal DrAccItemID As Int16, ByVal DracctType As String, ByVal DrAccName As String, ByVal CrAccID As Integer, ByVal CrAccItemID As Int16, ByVal CrAccName As String, ByVal CracctType As String, ByVal bnkID As Int16, ByVal bl As String, ByVal QtyCharge As Boolean, ByVal ExchRate As Decimal, ByVal CurreID As Integer) As Boolean
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmasterexpenses"
                    .Parameters.AddWithValue("pinvoiceid", masterexpenseid)
                    .Parameters.AddWithValue("pinvoicedate", masterinvoicedate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", masterinvoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", masterinvoiceamount)
                    .Parameters.AddWithValue("pchequenumber", chequenumber)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pcustomerid", client.clientid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountName", DrAccName)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountName", CrAccName)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    .Parameters.AddWithValue("pBL", bl)
                    .Parameters.AddWithValue("pQtyCharge", QtyCharge)
                    .Parameters.AddWithValue("pExchRate", ExchRate)
                    .Parameters.AddWithValue("pCurID", CurreID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return False
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sets or clears the supplementary flag on this expense, which masterexpenseid identifies.
    ''' Like the other update methods, it returns False both on an exception and when connect()
    ''' fails.
    ''' </summary>
    Function addSupplementaryinvoice(ByVal supp As Boolean) As Boolean
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoice"
                    .Parameters.AddWithValue("pinvoiceid1", masterexpenseid)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return False
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns only the ids of the expenses for a bill of lading. Each object carries nothing but
    ''' masterexpenseid, so callers that need the details must load them separately.
    ''' </summary>
    Function selectmasterexpensesbybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpensessbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim invoices As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read
                        ' Every other field stays at its constructor default: zero amount, Nothing
                        ' references and Date.MinValue.
                        Dim invoice As New masterexpenses(CInt(dr("masterexpenseid")))
                        invoices.Add(invoice)
                    Loop
                    dr.Close()
                    Return invoices
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists expenses dated between datefrom and dateto for this instance's vendortype. That value
    ''' is sent both as a filter and used to pick the row mapping, so it must be set before the
    ''' call.
    ''' </summary>
    Function selectmasterexpensesList(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpensesList"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pvendortype", vendortype)
                    Dim invoicess As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read
                        ' The branch depends on this instance's vendortype, not on the row, so
                        ' every row in one call is mapped the same way. "a" builds a shippingagent
                        ' from its name, and anything else builds a shippingline from its name.
                        If CStr(vendortype) = "a" Then
                            ' Only this branch turns a NULL masterinvoiceamount into 0.0. The
                            ' container number is the nineteenth OceanMaster argument here, and
                            ' user, notes and deposit are left empty.
                            Dim invoice0 As New masterexpenses(CInt(dr("masterexpenseid")), CDec(IIf(dr("masterinvoiceamount") Is DBNull.Value, 0.0, dr("masterinvoiceamount"))), New OceanMaster(CInt(dr("masterid")), , , , CStr(dr("billoflading")), , , , , , , , , , , , , , CStr(dr("containernumber"))), , CStr(dr("masterinvoicenumber")), _
                                                               CDate(dr("masterinvoicedate")), , CChar(dr("vendortype")), New shippingagent(, CStr(dr("shippingagentname"))))
                            invoicess.Add(invoice0)
                        Else
                            ' Here CDec is applied directly to masterinvoiceamount, so a NULL
                            ' amount throws and the method returns Nothing instead of a list.
                            Dim invoice0 As New masterexpenses(CInt(dr("masterexpenseid")), CDec(dr("masterinvoiceamount")), New OceanMaster(CInt(dr("masterid")), , , , CStr(dr("billoflading")), , , , , , , , , , , , , , CStr(dr("containernumber"))), , CStr(dr("masterinvoicenumber")), _
                                                               CDate(dr("masterinvoicedate")), , CChar(dr("vendortype")), New shippingline(, CStr(dr("shippinglinename"))))
                            invoicess.Add(invoice0)
                        End If

                    Loop
                    dr.Close()
                    Return invoicess
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists expenses in a date range through the same procedure as selectmasterexpensesList, but
    ''' sends no vendortype. Each row's own vendortype therefore chooses its vendor object, and rows
    ''' of both kinds can come back together.
    ''' </summary>
    Function selectmasterexpensesList1(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpensesList"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    Dim invoicess As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read

                        ' A NULL charge amount or amount reimbursed becomes 0. IIf builds both a
                        ' shippingline and a shippingagent for every row, and the one matching
                        ' vendortype is kept. The house bill of lading is attached through a new
                        ' norrarix.
                        Dim invoice0 As New masterexpenses(CInt(dr("masterexpenseid")), CDec(IIf(dr("masterchargeamount") Is DBNull.Value, 0.0, dr("masterchargeamount"))), New OceanMaster(CInt(dr("masterid")), , , , CStr(dr("billoflading")), , , , , , , , , , , , , , CStr(dr("containernumber"))), , CStr(dr("masterinvoicenumber")), _
                                                           CDate(dr("masterinvoicedate")), , CChar(dr("vendortype")), IIf(dr("vendortype") = "s", New shippingline(CInt(dr("vendorid"))), New shippingagent(CInt(dr("vendorid")))), , , , CDec(IIf(dr("amountreimbursed") Is DBNull.Value, 0, dr("amountreimbursed"))), New norrarix(, , , , CStr(dr("HouseBillOfLading"))))
                        invoicess.Add(invoice0)

                    Loop

                    dr.Close()
                    Return invoicess

                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Works like the date-range overload, but selects by master id through
    ''' selectmasterexpensesListbyBL. vendortype again both filters and picks the mapping. Both
    ''' branches turn a NULL invoice amount into 0.
    ''' </summary>
    Function selectmasterexpensesList(ByVal masterid As Integer) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpensesListbyBL"
                    .Parameters.AddWithValue("pmasterid", masterid)
                    .Parameters.AddWithValue("pvendortype", vendortype)
                    Dim invoicess As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read
                        ' As in the date version, the branch is fixed by this instance's
                        ' vendortype. "a" gives shippingagent names, and everything else gives
                        ' shippingline names.
                        If CStr(vendortype) = "a" Then
                            Dim invoice0 As New masterexpenses(CInt(dr("masterexpenseid")), CDec(IIf(dr("masterinvoiceamount") Is DBNull.Value, 0, dr("masterinvoiceamount"))), New OceanMaster(CInt(dr("masterid")), , , , CStr(dr("billoflading")), , , , , , , , , , , , , , CStr(dr("containernumber"))), , CStr(dr("masterinvoicenumber")), _
                                                               CDate(dr("masterinvoicedate")), , CChar(dr("vendortype")), New shippingagent(, CStr(dr("shippingagentname"))))
                            invoicess.Add(invoice0)
                        Else
                            Dim invoice0 As New masterexpenses(CInt(dr("masterexpenseid")), CDec(IIf(dr("masterinvoiceamount") Is DBNull.Value, 0, dr("masterinvoiceamount"))), New OceanMaster(CInt(dr("masterid")), , , , CStr(dr("billoflading")), , , , , , , , , , , , , , CStr(dr("containernumber"))), , CStr(dr("masterinvoicenumber")), _
                                                               CDate(dr("masterinvoicedate")), , CChar(dr("vendortype")), New shippingline(, CStr(dr("shippinglinename"))))
                            invoicess.Add(invoice0)
                        End If

                    Loop

                    dr.Close()
                    Return invoicess
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Selects by master id through selectmasterexpensesListbyBL1 with no vendor-type filter. Each
    ''' row gets a vendor object that matches its own vendortype.
    ''' </summary>
    Function selectmasterexpensesList1(ByVal masterid As Integer) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpensesListbyBL1"
                    .Parameters.AddWithValue("pmasterid", masterid)

                    Dim invoicess As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read

                        ' A NULL invoice amount or reimbursed amount becomes 0. IIf builds both
                        ' vendor objects for each row and keeps the one for "s" or for the other
                        ' type. No norrarix is set here, unlike the date-range version.
                        Dim invoice0 As New masterexpenses(CInt(dr("masterexpenseid")), CDec(IIf(dr("masterinvoiceamount") Is DBNull.Value, 0.0, dr("masterinvoiceamount"))), New OceanMaster(CInt(dr("masterid")), , , , CStr(dr("billoflading")), , , , , , , , , , , , , , CStr(dr("containernumber"))), , CStr(dr("masterinvoicenumber")), _
                                                           CDate(dr("masterinvoicedate")), , CChar(dr("vendortype")), IIf(dr("vendortype") = "s", New shippingline(CInt(dr("vendorid"))), New shippingagent(CInt(dr("vendorid")))), , , , CDec(IIf(dr("amountreimbursed") Is DBNull.Value, 0, dr("amountreimbursed"))))
                        invoicess.Add(invoice0)

                    Loop

                    dr.Close()
                    Return invoicess
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs masterexpensesanalysis for one client, master and invoice type, and returns a single
    ''' object built from the procedure's output parameters rather than from rows. Ten outputs are
    ''' declared, and five of them are read back after execution.
    ''' </summary>
    Function masterexpensesAnalysis(ByVal clientid As Integer, ByVal hseid As Integer, ByVal invtype As Char) As masterexpenses
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "masterexpensesanalysis"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("pmasterid", hseid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    ' Each output parameter must be declared with this exact name, because the
                    ' values are looked up by the same strings after ExecuteNonQuery.
                    ' "?clientprofit" keeps its "?" prefix in both places.
                    .Parameters.Add("totalcharges", MySqlDbType.Decimal)
                    .Parameters("totalcharges").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    .Parameters("totaldisbursements").Direction = ParameterDirection.Output
                    .Parameters.Add("?clientprofit", MySqlDbType.Decimal)
                    .Parameters("?clientprofit").Direction = ParameterDirection.Output
                    .Parameters.Add("totalchargetax", MySqlDbType.Decimal)
                    .Parameters("totalchargetax").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursementTax", MySqlDbType.Decimal)
                    .Parameters("totaldisbursementTax").Direction = ParameterDirection.Output
                    .Parameters.Add("totalexpenses", MySqlDbType.Decimal)
                    .Parameters("totalexpenses").Direction = ParameterDirection.Output
                    .Parameters.Add("no_of_masters", MySqlDbType.Int32)
                    .Parameters("no_of_masters").Direction = ParameterDirection.Output

                    .Parameters.Add("totalmastercharges", MySqlDbType.Decimal)
                    .Parameters("totalmastercharges").Direction = ParameterDirection.Output
                    .Parameters.Add("masterinvoiceamount", MySqlDbType.Decimal)
                    .Parameters("masterinvoiceamount").Direction = ParameterDirection.Output

                    .Parameters.Add("masterinvoiceamounttax", MySqlDbType.Decimal)
                    .Parameters("masterinvoiceamounttax").Direction = ParameterDirection.Output

                    Dim totalcharges1 As New ArrayList
                    .ExecuteNonQuery()
                    ' Each output that comes back as DBNull becomes 0.0, and the values then fill
                    ' slots six to ten in order. totalcharges goes to masterinvoicedate through
                    ' CDate, totaldisbursements to notes, clientprofit to vendortype through
                    ' CChar, totaldisbursementTax to vendor, and totalchargetax to deposit through
                    ' CType. Callers read these values from those properties.
                    Dim totalcharges As New masterexpenses(, , , , , CDate(IIf(.Parameters("totalcharges").Value Is DBNull.Value, 0.0, .Parameters("totalcharges").Value)), CStr(IIf(.Parameters("totaldisbursements").Value Is DBNull.Value, 0.0, .Parameters("totaldisbursements").Value)), CChar(IIf(.Parameters("?clientprofit").Value Is DBNull.Value, 0.0, .Parameters("?clientprofit").Value)), IIf(.Parameters("totaldisbursementTax").Value Is DBNull.Value, 0.0, .Parameters("totaldisbursementTax").Value), CType(IIf(.Parameters("totalchargetax").Value Is DBNull.Value, 0.0, .Parameters("totalchargetax").Value), containerdeposit))
                    Return totalcharges

                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one object whose masterinvoiceamount is the sum of total expenses and petty cash
    ''' expenses for the current oceanmaster. For example, 1200.50 and a NULL give 1200.50, and 1000
    ''' and 250 give 1250. Each NULL counts as 0.0 before the sum goes through CDec.
    ''' </summary>
    Function mastershipmentexpenses() As masterexpenses
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "mastershipmentexpenses"
                    .Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    .Parameters.Add("totalexpenses", MySqlDbType.Decimal)
                    .Parameters("totalexpenses").Direction = ParameterDirection.Output
                    .Parameters.Add("pettycashexpenses", MySqlDbType.Decimal)
                    .Parameters("pettycashexpenses").Direction = ParameterDirection.Output

                    Dim totalcharges1 As New ArrayList
                    .ExecuteNonQuery()
                    ' The two IIf results are Objects, so the + is resolved at run time, and CDec
                    ' then brings the sum back to Decimal.
                    Dim totalcharges As New masterexpenses(, CDec(IIf(.Parameters("totalexpenses").Value Is DBNull.Value, 0.0, .Parameters("totalexpenses").Value) + IIf(.Parameters("pettycashexpenses").Value Is DBNull.Value, 0.0, .Parameters("pettycashexpenses").Value)))
                    Return totalcharges
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Works like mastershipmentexpenses but leaves out petty cash. It reads only the totalexpenses
    ''' output of mastershipmentexpenses1, and a NULL becomes 0.
    ''' </summary>
    Function mastershipmentexpenses1() As masterexpenses
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "mastershipmentexpenses1"
                    .Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    .Parameters.Add("totalexpenses", MySqlDbType.Decimal)
                    .Parameters("totalexpenses").Direction = ParameterDirection.Output


                    Dim totalcharges1 As New ArrayList
                    .ExecuteNonQuery()
                    Dim totalcharges As New masterexpenses(, CDec(IIf(.Parameters("totalexpenses").Value Is DBNull.Value, 0.0, .Parameters("totalexpenses").Value)))
                    Return totalcharges
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns a two-item ArrayList for the current oceanmaster: index 0 holds the company refunds
    ''' and index 1 the client refunds. A NULL becomes the Double 0.0, while other values keep the
    ''' type the provider returns, so callers should convert each item before doing arithmetic.
    ''' </summary>
    Function shipmentRefunds() As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "shipmentRefunds"
                    .Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    .Parameters.Add("companyRefunds", MySqlDbType.Decimal)
                    .Parameters("companyRefunds").Direction = ParameterDirection.Output
                    .Parameters.Add("clientRefunds", MySqlDbType.Decimal)
                    .Parameters("clientRefunds").Direction = ParameterDirection.Output


                    Dim totalcharges1 As New ArrayList
                    .ExecuteNonQuery()
                    ' The order of these two Add calls fixes the meaning of the indexes that
                    ' callers rely on.
                    totalcharges1.Add(IIf(.Parameters("companyRefunds").Value Is DBNull.Value, 0.0, .Parameters("companyRefunds").Value))
                    totalcharges1.Add(IIf(.Parameters("clientRefunds").Value Is DBNull.Value, 0.0, .Parameters("clientRefunds").Value))
                    Return totalcharges1
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike the parameterless overload, this sends poceanmasterid, pclientid and pinvoicetype to
    ''' the same procedure name. Here sid is bound to the client and ohid to the ocean master.
    ''' OceanMaster gets only its id and masterbilloflading.
    ''' </summary>
    Function selectmasterexpenses(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpenses"
                    .Parameters.AddWithValue("poceanmasterid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim invoices As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read
                        ' As in the other status mappings, masterinvoicestatus goes into
                        ' vendortype, mastertotalamountpaid into vendor and masteramountdue into
                        ' deposit, with no DBNull checks.
                        Dim invoice As New masterexpenses(CInt(dr("masterexpenseid")), CDec(dr("masterinvoiceamount")), New OceanMaster(CInt(dr("oceanmasterid")), , , , CStr(dr("masterbilloflading"))), _
                                                          New User(CInt(dr("userid"))), CStr(dr("masterinvoicenumber")), CDate(dr("masterinvoicedate")), CStr(dr("masterinvoicenotes")), CChar(dr("masterinvoicestatus")), dr("mastertotalamountpaid"), New containerdeposit(, CDec(dr("masteramountdue"))))
                        invoices.Add(invoice)
                    Loop
                    dr.Close()
                    Return invoices
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the container deposit rows for one master through selectcontainerdepositpaid. Every
    ''' column is checked for DBNull: numbers become 0 and text becomes "". The shipping agent name
    ''' is the fourteenth OceanMaster argument and the container number the nineteenth, while the
    ''' deposit goes into a containerdeposit.
    ''' </summary>
    Function selectmasterexpensesdeposit(ByVal pmasterid As Integer) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcontainerdepositpaid"
                    .Parameters.AddWithValue("pmasterid", pmasterid)
                    Dim masterexpenses1 As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read

                        ' The User is built with only its eighth argument set to True, and the
                        ' deposit is the tenth masterexpenses argument.
                        Dim masterexpense As New masterexpenses(, CDec(IIf(dr("totalexpenses") Is DBNull.Value, 0, dr("totalexpenses"))), _
                                                                New OceanMaster(CInt(IIf(dr("masterid") Is DBNull.Value, 0, dr("masterid"))), , , , , , , , , , , , , _
                                                            New shippingagent(, CStr(IIf(dr("shippingagentname") Is DBNull.Value, "", dr("shippingagentname")))), , , , , _
                                                            CStr(IIf(dr("containernumber") Is DBNull.Value, "", dr("containernumber")))), _
                                                            New User(, , , , , , , True), , , , , , New containerdeposit(, CDec(IIf(dr("deposit") Is DBNull.Value, 0, dr("deposit")))))
                        masterexpenses1.Add(masterexpense)
                        ' The row is added before this check, but a NULL totalexpenses on any row
                        ' discards the whole list. The reader is closed and Nothing is returned,
                        ' so callers get Nothing rather than partial results.
                        If dr("totalexpenses") Is DBNull.Value Then
                            dr.Close()

                            Return Nothing
                        End If
                    Loop
                    dr.Close()
                    Return masterexpenses1
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
            Return Nothing
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the invoices dated between adate1 and adate2 through selectInvoicesbyInterval. It uses
    ''' the status, paid and due mapping, where masterinvoicestatus goes to vendortype,
    ''' mastertotalamountpaid to vendor and masteramountdue to deposit.
    ''' </summary>
    Function selectInvoiceList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim lcomm As New MySqlCommand
        Try
            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim masterexpensess As New ArrayList
                    Do While dr.Read
                        Dim masterexpense As New masterexpenses(CInt(dr("masterexpenseid")), CDec(dr("masterinvoiceamount")), New OceanMaster(CInt(dr("oceanmasterid")), , , , CStr(dr("masterbilloflading"))), _
                                                                  New User(CInt(dr("userid"))), CStr(dr("masterinvoicenumber")), CDate(dr("masterinvoicedate")), CStr(dr("masterinvoicenotes")), CChar(dr("masterinvoicestatus")), dr("mastertotalamountpaid"), New containerdeposit(, CDec(dr("masteramountdue"))))
                        masterexpensess.Add(masterexpense)
                    Loop
                    dr.Close()
                    Return masterexpensess
                End With
            End If
        Catch myerror As Exception
            ' This Catch has no Return, so after Finally closes the connection, control reaches
            ' Return Nothing at the end of the function.
            MsgBox(myerror.Message)
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes this expense by masterexpenseid and returns 1 on success. An exception returns 0.
    ''' When connect() fails, the function ends without a Return and also yields 0, the default
    ''' Integer, so callers cannot tell the two failures apart.
    ''' </summary>
    Function deletemasterexpenses() As Integer
        Dim lcomm As New MySqlCommand
        Try

            If connect() Then
                With lcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletemasterexpense"
                    .Parameters.AddWithValue("pinvoiceid", masterexpenseid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If lcomm.Connection IsNot Nothing Then lcomm.Connection.Close()
            lcomm.Dispose()

        End Try
    End Function

End Class
