' Holds one freight payment record and runs the database work for freight payments, mostly through
' MySQL stored procedures plus one text query built from search words. The properties carry the
' amounts, dates, payment mode, place paid and the linked user, cheque and freight. The insert and
' edit methods read those properties as procedure arguments, so the caller fills the object before
' calling them. The select methods turn each reader row into a new freightadminpayment and return
' an ArrayList, a single object or a Decimal. Each database method calls connect(), runs its
' command on _cn only when that returns True, and closes the connection in Finally.
Imports System.Globalization
Imports MySql.Data.MySqlClient


''' <summary>
''' Binary serialization of an instance also walks the User, chequenumber and Freight references, so
''' those types must be serializable too or serialization throws.
''' </summary>
<Serializable()>
Public Class freightadminpayment
    Private _freightpaymentid As Integer
    ''' <summary>
    ''' The three amounts are stored independently: nothing in this class derives balance from
    ''' amountdue and amountpaid, so whatever the caller or a reader row supplies is kept as given.
    ''' </summary>
    Private _amountpaid, _amountdue, _balance As Decimal
    ''' <summary>
    ''' When not supplied, both dates keep the Date default of midnight on the minimum date, the
    ''' same value the constructor's #12:00:00 AM# defaults give.
    ''' </summary>
    Private _datepaid As Date
    Private _user As User
    Private _paymode As String
    ''' <summary>
    ''' The insert methods read cheque.Number and cheque.Bank unconditionally, so a payment made
    ''' without a cheque still needs a chequenumber object here before any add call.
    ''' </summary>
    Private _cheque As chequenumber
    ''' <summary>
    ''' Insert, edit and several select methods dereference this freight (freightid, House) without
    ''' a null check; a Nothing value makes them throw inside their Try and return their failure
    ''' value.
    ''' </summary>
    Private _freight As Freight
    Private _DateRemitted As Date
    Private _placePaid As String
    Public Property PlacePaid() As String
        Get
            Return _placePaid
        End Get
        Set(ByVal value As String)
            _placePaid = value
        End Set
    End Property

    Public Property freightpaymentid() As Integer
        Get
            Return _freightpaymentid
        End Get
        Set(ByVal value As Integer)
            _freightpaymentid = value
        End Set
    End Property

    Public Property amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(ByVal value As Decimal)
            _amountpaid = value
        End Set
    End Property

    Public Property amountdue() As Decimal
        Get
            Return _amountdue
        End Get
        Set(ByVal value As Decimal)
            _amountdue = value
        End Set
    End Property

    Public Property balance() As Decimal
        Get
            Return _balance
        End Get
        Set(ByVal value As Decimal)
            _balance = value
        End Set
    End Property

    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(ByVal value As Date)
            _datepaid = value
        End Set
    End Property

    Public Property dateRemitted() As Date
        Get
            Return _DateRemitted
        End Get
        Set(ByVal value As Date)
            _DateRemitted = value
        End Set
    End Property

    Public Property userdetail() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property paymentmode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property

    Public Property cheque() As chequenumber
        Get
            Return _cheque
        End Get
        Set(ByVal value As chequenumber)
            _cheque = value
        End Set
    End Property


    Public Property freight() As Freight
        Get
            Return _freight
        End Get
        Set(ByVal value As Freight)
            _freight = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so the readers can build a payment from just an id or from a
    ''' partial row. Values pass through the properties with no validation; reader columns arrive as
    ''' Object and are converted implicitly to the parameter types.
    ''' </summary>
    Sub New(Optional ByVal pfreightpaymentid As Integer = 0, Optional ByVal pamountdue As Decimal = 0, Optional ByVal pamountpaid As Decimal = 0, Optional ByVal pbalance As Decimal = 0, Optional ByVal pdatepaid As Date = #12:00:00 AM#, Optional ByVal puser As User = Nothing, Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal pfreight As Freight = Nothing, Optional ByVal pDateRemitted As Date = #12:00:00 AM#, Optional ByVal pPlacePaid As String = "")
        freightpaymentid = pfreightpaymentid
        amountpaid = pamountpaid
        balance = pbalance
        datepaid = pdatepaid
        userdetail = puser
        paymentmode = ppaymentmode
        cheque = pcheque
        freight = pfreight
        amountdue = pamountdue
        dateRemitted = pDateRemitted
        PlacePaid = pPlacePaid

    End Sub
    ''' <summary>
    ''' Records a client processing-fee payment, passing this object's amount, date, place, mode,
    ''' user, cheque and freight plus the debit account and currency chosen by the caller. Returns
    ''' True once the procedure runs without error, False if it throws or if connect() fails.
    ''' </summary>
    Function addFreightprocessingclientpayment(ByVal bankid As Short, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String, ByVal curID As Integer) As Boolean

        Dim cmd As New MySqlCommand
        Dim culture As CultureInfo = New CultureInfo("en-US", False)
        Dim textInfo As TextInfo = culture.TextInfo

        Try

            If connect() Then
                With cmd
                    ' The connection is attached to the command before anything runs; the Finally
                    ' block relies on this to know whether there is a connection to close.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addFreightprocessingclientpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pPlacePaid", PlacePaid)
                    ' Building the arguments dereferences freight, userdetail and cheque, so all
                    ' three must be set; a Nothing here raises an exception that the Catch reports
                    ' with MsgBox before returning False.
                    .Parameters.AddWithValue("pFreightID", freight.freightid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pBankID", bankid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.AddWithValue("pCurrencyID", curID)
                    .ExecuteNonQuery()
                    ' Returning from inside the Try still runs the Finally block, so the
                    ' connection is closed before the caller sees True.
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Any database or argument error is shown to the user and turned into False; the
            ' exception itself is not passed on.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is still Nothing when connect() returned False, so the close is skipped
            ' in that case; the command is disposed on every path.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because every path inside the Try and the
        ' Catch returns earlier.
        Return False
    End Function

    ''' <summary>
    ''' Inserts a payment through the addfreightpayment procedure with place paid and cheque details
    ''' but no amount due or account arguments, and returns a new object holding only the id the
    ''' procedure gives back, or Nothing on error or failed connect().
    ''' </summary>
    Function addfreightAdminpayment1111() As freightadminpayment

        Dim cmd As New MySqlCommand
        Dim culture As CultureInfo = New CultureInfo("en-US", False)
        Dim textInfo As TextInfo = culture.TextInfo

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)

                    .Parameters.AddWithValue("pPlacePaid", PlacePaid)
                    .Parameters.AddWithValue("pFreightID", freight.freightid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    ' payid is declared as an Int32 output parameter, so its Value can be read
                    ' back from the parameter collection once ExecuteNonQuery has finished.
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters("payid").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()

                    ' Only the generated id is carried over; amounts, dates and links in the
                    ' returned object are constructor defaults, so a caller needing the full
                    ' record must keep using the original object or read it again.
                    Dim pay As New freightadminpayment(.Parameters("payid").Value)

                    Return pay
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
    ''' Inserts a payment with its amount due and the debit account details (bank id, account id,
    ''' account item id, account type and name) and returns a new object carrying only the id from
    ''' the payid output. On any exception the message is shown and Nothing is returned.
    ''' </summary>
    Function addfreightpayment(ByVal bankid As Short, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String) As freightadminpayment

        Dim cmd As New MySqlCommand
        Dim culture As CultureInfo = New CultureInfo("en-US", False)
        Dim textInfo As TextInfo = culture.TextInfo

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    ' Unlike addfreightAdminpayment1111 this call sends amountdue and the account
                    ' arguments but not PlacePaid, so the procedure arguments differ even though
                    ' the procedure name is the same.
                    .Parameters.AddWithValue("pamountdue", amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)

                    .Parameters.AddWithValue("pfreightid", freight.freightid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters("payid").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()

                    ' The output id is read after ExecuteNonQuery; if the conversion to Integer
                    ' fails, the Catch shows the message and Nothing is returned instead.
                    Dim pay As New freightadminpayment(.Parameters("payid").Value)

                    Return pay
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
    ''' Records a principal payment through addPrincipalfreightpayment using credit account
    ''' arguments in place of the debit ones. Its result follows the other add methods: a new object
    ''' holding only the payid output, or Nothing.
    ''' </summary>
    Function addPrincipalPayment(ByVal bankid As Short, ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal accName As String) As freightadminpayment

        Dim cmd As New MySqlCommand
        Dim culture As CultureInfo = New CultureInfo("en-US", False)
        Dim textInfo As TextInfo = culture.TextInfo

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addPrincipalfreightpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)

                    .Parameters.AddWithValue("pFreightID", freight.freightid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters("payid").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()

                    Dim pay As New freightadminpayment(.Parameters("payid").Value)

                    Return pay
                End With
            End If
        Catch ex As Exception
            ' Here the exception is swallowed without a message, so a failed insert is visible to
            ' the caller only as Nothing.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Records a freight line payment through addLinefreightpayment with the same argument set as
    ''' addPrincipalPayment (credit account, bank, cheque, amounts). Errors are shown with MsgBox
    ''' and give Nothing.
    ''' </summary>
    Function addLineFreightPayment(ByVal bankid As Short, ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal accName As String) As freightadminpayment

        Dim cmd As New MySqlCommand
        Dim culture As CultureInfo = New CultureInfo("en-US", False)
        Dim textInfo As TextInfo = culture.TextInfo

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addLinefreightpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pFreightID", freight.freightid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters("payid").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()

                    Dim pay As New freightadminpayment(.Parameters("payid").Value)

                    Return pay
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
    ''' Searches freightpayments by free text: each word in the input is matched as a substring
    ''' against amountpaid, paymentmode and clientname, and a row matches if any word matches any of
    ''' the three columns. Returns objects holding only freightpaymentid.
    ''' </summary>
    Function searchfreightpayment(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    Dim sort As String = ""
                    Dim operator1 As String = ""
                    Dim searchstring As String = ""
                    ' Adding a column here widens every word's group automatically, because the
                    ' inner loop builds one like test per entry.
                    Dim colms() As String = {"amountpaid", "paymentmode", "clientname"} '...columns to query
                    ' Only an empty input yields an empty word (extra spaces are dropped), which
                    ' becomes the pattern "%%" and matches every row where the column is not null.
                    Dim strngs() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)) '.....seperate the search string into component words
                    Dim wordIndex As Integer = 0

                    For Each word As String In strngs
                        searchstring += sort
                        operator1 = ""
                        ' Each word becomes its own numbered parameter, so the search text is sent
                        ' as a value and never spliced into the SQL; the same parameter is reused
                        ' across the three columns of that word.
                        Dim paramName As String = "@word" & wordIndex
                        .Parameters.AddWithValue(paramName, "%" & word & "%")
                        For Each colm As String In colms
                            searchstring += operator1 & colm & " like " & paramName
                            operator1 = " or "
                        Next
                        ' From the second word onward the separator closes the previous group and
                        ' opens a new one, so groups are joined with or and the inner tests with
                        ' or as well.
                        sort = ") or ("
                        wordIndex += 1
                    Next
                    ' For input "box cash" this yields: select * from freightpayments where
                    ' ((amountpaid like @word0 or paymentmode like @word0 or clientname like
                    ' @word0) or (amountpaid like @word1 or paymentmode like @word1 or clientname
                    ' like @word1)), with @word0 = %box% and @word1 = %cash%.
                    searchstring = "select * from freightpayments where ((" + searchstring + "))"
                    .CommandText = searchstring
                    .CommandType = CommandType.Text

                    Dim ls As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim pay As freightadminpayment
                    While dr.Read
                        ' Only the id is taken from each row; every other field of the returned
                        ' objects keeps its constructor default.
                        pay = New freightadminpayment(dr("freightpaymentid"))
                        ls.Add(pay)
                    End While
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Nothing comes back both when connect() fails and when any exception occurs, since the
        ' Catch is empty and control falls through here.
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists processing fees recorded as not paid between the two dates, returning one payment per
    ''' row with its freight, client and ocean master details attached, or Nothing on error.
    ''' </summary>
    Function selectFreightProcessingFeesNotPaid(ByVal dat1 As Date, ByVal dat2 As Date) As ArrayList

        Dim cmd As New MySqlCommand

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightProcessingFeesNotPaid"
                    .Parameters.AddWithValue("pDate1", dat1)
                    .Parameters.AddWithValue("pDate2", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim reg As freightadminpayment
                    While dr.Read

                        ' Each row becomes a payment whose id is processID, with amount due and
                        ' balance 0 and no user or cheque; its Freight wraps a norrarix built from
                        ' 0, a client (clientID, clientName, ClientNumber) and an OceanMaster
                        ' holding BillofLading, BookingNumber and the status text "Expected".
                        reg = New freightadminpayment(dr("processID"), 0, dr("Amountpaid"), 0, dr("datePaid"), Nothing, dr("paymentmode"), Nothing, New Freight(dr("freightid"), 0, Nothing, New norrarix(0, New client(dr("clientID"), dr("clientName"), "", "", "", "", "", "", "", dr("ClientNumber"), 0, 1), "", New OceanMaster(0, Nothing, "", 0, dr("BillofLading"), dr("BookingNumber"), Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing,
                        "", ""))))

                        ls.Add(reg)
                    End While
                    dr.Close()
                    Return ls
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
    ''' Same date-range listing as the not-paid overload but from selectFreightProcessingFeesPaid,
    ''' and each row also carries where the fee was paid.
    ''' </summary>
    Function selectFreightProcessingFeesPaid(ByVal dat1 As Date, ByVal dat2 As Date) As ArrayList

        Dim cmd As New MySqlCommand

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightProcessingFeesPaid"
                    .Parameters.AddWithValue("pDate1", dat1)
                    .Parameters.AddWithValue("pDate2", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim reg As freightadminpayment
                    While dr.Read

                        ' The two extra trailing arguments set dateRemitted to Nothing, which is
                        ' the Date default, and PlacePaid from the row's PlacePaid column.
                        reg = New freightadminpayment(dr("processID"), 0, dr("Amountpaid"), 0, dr("datePaid"), Nothing, dr("paymentmode"), Nothing, New Freight(dr("freightid"), 0, Nothing, New norrarix(0, New client(dr("clientID"), dr("clientName"), "", "", "", "", "", "", "", dr("ClientNumber"), 0, 1), "", New OceanMaster(0, Nothing, "", 0, dr("BillofLading"), dr("BookingNumber"), Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", ""))), Nothing, dr("PlacePaid"))

                        ls.Add(reg)
                    End While
                    dr.Close()
                    Return ls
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
    ''' Returns the origin fee figure for the date range from selectFreightInvoiceOriginFee, read
    ''' from the origin column.
    ''' </summary>
    Function selectFreightOriginAdminFee(ByVal dat1 As Date, ByVal dat2 As Date) As Decimal

        Dim cmd As New MySqlCommand
        Dim origin As Decimal
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightInvoiceOriginFee"
                    .Parameters.AddWithValue("pDateFrom", dat1)
                    .Parameters.AddWithValue("pDateTo", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader

                    ' The loop overwrites origin on each row, so with several rows only the last
                    ' one counts; with no rows the Decimal stays 0.
                    While dr.Read
                        origin = dr("origin")

                    End While
                    dr.Close()
                    Return origin
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        ' On error or failed connect() this Return Nothing yields 0 for a Decimal function, so
        ' callers get 0 rather than a missing value.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the commission figure for the date range; the procedure's result column is also
    ''' named origin, which is why the same column name is read here.
    ''' </summary>
    Function selectFreightInvoiceCommission(ByVal dat1 As Date, ByVal dat2 As Date) As Decimal

        Dim cmd As New MySqlCommand
        Dim origin As Decimal

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightInvoiceCommission"
                    .Parameters.AddWithValue("pDateFrom", dat1)
                    .Parameters.AddWithValue("pDateTo", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader

                    While dr.Read
                        origin = dr("origin")

                    End While
                    dr.Close()
                    Return origin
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
    ''' Returns the paid origin processing-fee amount for the date range, taking Amountpaid from the
    ''' last row read, 0 if there are no rows, and 0 on error.
    ''' </summary>
    Function selectOriginFreightProcessingFeesPaid(ByVal dat1 As Date, ByVal dat2 As Date) As Decimal
        Dim amount As Decimal
        Dim cmd As New MySqlCommand

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOriginFreightProcessingFeesPaid"
                    .Parameters.AddWithValue("pDate1", dat1)
                    .Parameters.AddWithValue("pDate2", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader

                    While dr.Read

                        amount = dr("Amountpaid")

                    End While
                    dr.Close()
                    Return amount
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
    ''' Overload chosen when a String is passed instead of two dates; the text goes to the procedure
    ''' as pvar and rows map to objects exactly as in the date-range version.
    ''' </summary>
    Function selectFreightProcessingFeesPaid(ByVal [var] As String) As ArrayList

        Dim cmd As New MySqlCommand

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightProcessingFeesPaidObject"
                    .Parameters.AddWithValue("pvar", [var])
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim reg As freightadminpayment
                    While dr.Read

                        reg = New freightadminpayment(dr("processID"), 0, dr("Amountpaid"), 0, dr("datePaid"), Nothing, dr("paymentmode"), Nothing, New Freight(dr("freightid"), 0, Nothing, New norrarix(0, New client(dr("clientID"), dr("clientName"), "", "", "", "", "", "", "", dr("ClientNumber"), 0, 1), "", New OceanMaster(0, Nothing, "", 0, dr("BillofLading"), dr("BookingNumber"), Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing,
                        "", ""))))

                        ls.Add(reg)
                    End While
                    dr.Close()
                    Return ls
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
    ''' String overload of the not-paid listing: pvar is passed to
    ''' selectFreightProcessingFeesNotPaidObject and each row becomes the same payment, freight,
    ''' client and ocean master graph.
    ''' </summary>
    Function selectFreightProcessingFeesNotPaid(ByVal [var] As String) As ArrayList
        Dim cmd As New MySqlCommand

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightProcessingFeesNotPaidObject"
                    .Parameters.AddWithValue("pvar", [var])
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim reg As freightadminpayment
                    While dr.Read

                        reg = New freightadminpayment(dr("processID"), 0, dr("Amountpaid"), 0, dr("datePaid"), Nothing, dr("paymentmode"), Nothing, New Freight(dr("freightid"), 0, Nothing, New norrarix(0, New client(dr("clientID"), dr("clientName"), "", "", "", "", "", "", "", dr("ClientNumber"), 0, 1), "", New OceanMaster(0, Nothing, "", 0, dr("BillofLading"), dr("BookingNumber"), Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing,
                        "", ""))))

                        ls.Add(reg)
                    End While
                    dr.Close()
                    Return ls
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
    ''' Lists the payments of the client who is consignee on this object's freight house, each with
    ''' user, cheque and freight id; Nothing on error or failed connect().
    ''' </summary>
    Function selectfreightpayment() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightpayments"
                    ' freight, freight.House and its consignee must all be set before calling;
                    ' otherwise the chain throws and the empty Catch leads to Nothing.
                    .Parameters.AddWithValue("pclientid", freight.House.consignee.clientid)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim pay As freightadminpayment
                    While dr.Read
                        ' IIf evaluates both branches before choosing, which is harmless here; a
                        ' null chequeid becomes "0" and a null number becomes "" so the
                        ' chequenumber constructor never receives DBNull.
                        pay = New freightadminpayment(dr("paymentid"), dr("paymentamountdue"), dr("amountpaid"), dr("balance"), dr("datepaid"), New User(dr("paymentuserid")), dr("paymentmode"), New chequenumber(IIf(dr("chequeid") Is DBNull.Value, "0", dr("chequeid")), IIf(dr("number") Is DBNull.Value, "", dr("number"))), New Freight(dr("freightid")))
                        ls.Add(pay)
                    End While
                    dr.Close()
                    Return ls
                End With
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists freight line payments between the two dates; each object gets id, amount due, amount
    ''' paid, balance, date, user and mode, with cheque and freight left as Nothing.
    ''' </summary>
    Function selectLinefreightpayment(ByVal dtfrm As Date, ByVal dtTo As Date) As ArrayList

        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightLinePayments"
                    .Parameters.AddWithValue("pDateFrom", dtfrm)
                    .Parameters.AddWithValue("pDateTo", dtTo)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim pay As freightadminpayment
                    While dr.Read
                        pay = New freightadminpayment(dr("paymentid"), dr("paymentamountdue"), dr("amountpaid"), dr("balance"), dr("datepaid"), New User(dr("paymentuserid")), dr("paymentmode"))
                        ls.Add(pay)
                    End While
                    dr.Close()
                    Return ls
                End With
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs selectchequepaymentdetails with no arguments and returns objects holding only
    ''' freightpaymentid, or Nothing if the call fails.
    ''' </summary>
    Function selectchequepaymentdetails() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequepaymentdetails"
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim pay As freightadminpayment
                    While dr.Read

                        pay = New freightadminpayment(dr("freightpaymentid"))

                        ls.Add(pay)
                    End While
                    dr.Close()
                    Return ls
                End With
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists payments for this object's freight house, keyed by freight.House.norrarixid; each
    ''' result has id, amount paid, date and mode, with amount due and balance set to 0.
    ''' </summary>
    Function selectFreightPaymentByHouse() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientFreightPayments"
                    ' freight and freight.House must be set before calling, because the parameter
                    ' value is read from them.
                    .Parameters.AddWithValue("pHouseID", freight.House.norrarixid)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim pay As freightadminpayment
                    While dr.Read
                        pay = New freightadminpayment(dr("paymentid"), 0, dr("amountpaid"), 0, dr("datepaid"), Nothing, dr("paymentmode"))
                        ls.Add(pay)
                    End While
                    dr.Close()
                    Return ls
                End With
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads freightid values from the freightids table with a plain query and returns an object
    ''' carrying the last one inside a new Freight.
    ''' </summary>
    Function selectfreightid() As freightadminpayment
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select freightid from freightids"
                    dr = .ExecuteReader
                    ' Starting from a default object means a table with no rows yields an object
                    ' with freight left as Nothing rather than a Nothing result.
                    Dim pay As New freightadminpayment
                    While dr.Read
                        ' Each row replaces the previous object, so only the final row's freightid
                        ' survives.
                        pay = New freightadminpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, New Freight(dr("freightid")))
                    End While
                    dr.Close()
                    Return pay
                End With
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends this object's freight id to editfreightpaymentfreight and reports whether any rows
    ''' were affected.
    ''' </summary>
    Function Enterfreightid() As Boolean
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightpaymentfreight"
                    .Parameters.AddWithValue("pfreightid", freight.freightid)
                    ' ExecuteNonQuery returns a row count that is converted to Boolean: any
                    ' nonzero count gives True, zero gives False.
                    If .ExecuteNonQuery Then

                        Return True
                    Else
                        Return False
                    End If
                End With
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Updates the stored payment identified by freightpaymentid with this object's amount paid,
    ''' date, mode, user and freight. Returns True when the procedure runs, False on any exception
    ''' (without a message) or failed connect().
    ''' </summary>
    Function editfreightpayment() As Boolean
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightpayment"
                    .Parameters.AddWithValue("pfreightpaymentid", freightpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    ' Argument names must match the procedure's parameter names, and this
                    ' procedure takes ppaymode where the others use ppaymentmode.
                    .Parameters.AddWithValue("ppaymode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pfreightid", freight.freightid)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If

        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Updates amount paid, mode, user and date for the payment identified by freightpaymentid;
    ''' unlike editfreightpayment it leaves the freight link alone and shows any error before
    ''' returning False.
    ''' </summary>
    Function editamountpaid() As Boolean
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaid"
                    .Parameters.AddWithValue("pfreightpaymentid", freightpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)

                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)

                    .ExecuteNonQuery()

                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes the admin fee payment whose id is freightpaymentid through DeleteAdminFeePayment,
    ''' returning 1 on success and 0 on error or failed connect(); no other field of the object is
    ''' used.
    ''' </summary>
    Function deletefreightpayment() As Integer
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteAdminFeePayment"
                    .Parameters.AddWithValue("pPayID", freightpaymentid)
                    .ExecuteNonQuery()

                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Deletes a line payment using the id, amount and freight id passed in rather than this
    ''' object's fields, so it can be called on any instance. Returns 1 on success, 0 otherwise.
    ''' </summary>
    Function deleteLinefreightpayment(payid As Integer, amt As Decimal, frID As Integer) As Integer
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletefreightpayment"
                    .Parameters.AddWithValue("pPaymentid", payid)
                    .Parameters.AddWithValue("pfreightID", frID)
                    .Parameters.AddWithValue("pAmount", amt)
                    .ExecuteNonQuery()

                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Overload taking month and year as strings; it calls selectFreightPaymentList with pmonth and
    ''' pyear and maps each row to a payment with user and freight id but no cheque.
    ''' </summary>
    Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList


        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim pay As freightadminpayment
                    While dr.Read
                        pay = New freightadminpayment(dr("paymentid"), dr("paymentamountdue"), dr("amountpaid"), dr("balance"), dr("datepaid"), New User(dr("paymentuserid")), dr("paymentmode"), Nothing, New Freight(dr("freightid")))
                        ls.Add(pay)
                    End While
                    dr.Close()
                    Return ls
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
    ''' Overload chosen for Date arguments; it calls the same selectFreightPaymentList procedure,
    ''' passing pdatefrom and pdateto, and maps rows exactly as the month and year version does.
    ''' </summary>
    Function selectPaymentList(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightPaymentList"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim pay As freightadminpayment
                    While dr.Read
                        pay = New freightadminpayment(dr("paymentid"), dr("paymentamountdue"), dr("amountpaid"), dr("balance"), dr("datepaid"), New User(dr("paymentuserid")), dr("paymentmode"), Nothing, New Freight(dr("freightid")))
                        ls.Add(pay)
                    End While
                    dr.Close()
                    Return ls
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

End Class
