' Represents one freight payment record and handles its database work through MySQL stored
' procedures plus one dynamically built query. Callers fill the public properties and then call an
' add, edit or delete method, which copies those properties into command parameters. Select
' methods work the other way: they read rows and build new freightpayment objects, with nested
' user, cheque, invoice or charge objects filled only from the columns each procedure returns.
' Each database method calls connect(), runs a command on _cn and closes that connection in
' Finally. Errors are caught inside each method, and the caller gets Nothing, False or 0 instead
' of an exception.
Imports System.Globalization
Imports MySql.Data.MySqlClient
Imports MySql.Data
''' <summary>
''' Instances can be serialized by the .NET runtime. The User, chequenumber, freightinvoice and
''' charge objects held in properties are serialized with the instance, so they must be serializable
''' too.
''' </summary>
<Serializable()> _
Public Class freightpayment
    ''' <summary>
    ''' Backing store for Description. The setter only ever writes upper-cased text into it.
    ''' </summary>
    Private _description As String
    ''' <summary>
    ''' Key that the edit and delete methods send. The add methods set it only on the new object
    ''' they return, never on the instance they are called on.
    ''' </summary>
    Public Property freightpaymentid As Integer
    Public Property amountpaid As Decimal
    ''' <summary>
    ''' The add methods send this as pamountdue. editfreightpayment and editamountpaid do not send
    ''' it, so those updates cannot change the stored amount due.
    ''' </summary>
    Public Property Amountdue As Decimal
    ''' <summary>
    ''' No procedure in this class receives balance; it is only filled from reader columns.
    ''' </summary>
    Public Property balance As Decimal
    Public Property datepaid As Date
    Public Property userdetail As User
    Public Property paymentmode As String
    ''' <summary>
    ''' Both the getter and the setter upper-case the text, so "Misc fee" is stored and read as
    ''' "MISC FEE". Setting Nothing throws NullReferenceException from ToUpper.
    ''' </summary>
    Public Property Description As String
        Get
            Return _description.ToUpper
        End Get
        Set(value As String)
            _description = value.ToUpper
        End Set
    End Property
    Public Property cheque As chequenumber
    Public Property invoice As freightinvoice
    Public Property Charge As charge
    ''' <summary>
    ''' The parameter order differs from the property order: amount due is second and amount paid is
    ''' third, and the reader-based calls below follow this positional order. New freightpayment(42)
    ''' gives id 42, zero amounts, Date.MinValue for datepaid (Nothing becomes that for a Date),
    ''' Nothing for user, cheque, invoice and charge, and "" for mode and description.
    ''' </summary>
    Sub New(Optional ByVal pfreightpaymentid As Integer = 0, Optional ByVal pamountdue As Decimal = 0, Optional ByVal pamountpaid As Decimal = 0, Optional ByVal pbalance As Decimal = 0, Optional ByVal pdatepaid As Date = Nothing,
                   Optional ByVal puser As User = Nothing, Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal pinvoice As freightinvoice = Nothing, Optional ByVal pCharge As charge = Nothing, Optional ByVal pDescription As String = "")
        freightpaymentid = pfreightpaymentid
        amountpaid = pamountpaid
        balance = pbalance
        datepaid = pdatepaid
        userdetail = puser
        paymentmode = ppaymentmode
        cheque = pcheque
        invoice = pinvoice
        Amountdue = pamountdue
        Charge = pCharge
        ' This goes through the property setter, so the stored description is upper-cased. Passing
        ' Nothing explicitly as pDescription throws here.
        Description = pDescription
    End Sub

    ''' <summary>
    ''' Inserts this payment through addfreightpayment and returns a new object holding only the id
    ''' the procedure writes to payid; every other field of the result is a constructor default.
    ''' userdetail, invoice and cheque must all be set, because their members are read while
    ''' parameters are built. A Nothing among them throws inside Try, shows a message box and
    ''' returns Nothing.
    ''' </summary>
    Function addfreightpayment() As freightpayment
        Dim cmd As New MySqlCommand
        Dim culture As New System.Globalization.CultureInfo("en-US", False)
        Dim textinfo As TextInfo = culture.TextInfo
        Try
            ' If connect() returns False, the body is skipped and Connection is never assigned.
            ' Finally then closes nothing, and the method falls through to the last Return
            ' Nothing.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.Amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", invoice.freightinvoiceid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    ' The output parameter must be added with a type and direction before
                    ' execution. After ExecuteNonQuery the provider copies the procedure's OUT
                    ' value into .Value.
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters.Item("payid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' .Value is an Object that is converted to Integer by late binding for the
                    ' constructor's first parameter. A DBNull there raises a cast error, which the
                    ' Catch reports.
                    Dim freightpay As New freightpayment(.Parameters.Item("payid").Value)
                    Return freightpay
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            ' This runs after success, failure and the early Return alike, so _cn is left closed
            ' after every call.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Same insert as the first overload but through addfreightpaymentNew. It also sends the bank
    ''' id, the debit account details passed in, and the currency id and symbol from
    ''' invoice.Freight.myfreightcurrency. That whole chain must be set, or the call ends in the
    ''' Catch message box.
    ''' </summary>
    Function addfreightpayment(ByVal bankid As Short, DrAccID As Int32, DrAccItemID As Int32, DraccType As String, accName As String) As freightpayment
        Dim cmd As New MySqlCommand
        Dim culture As New System.Globalization.CultureInfo("en-US", False)
        Dim textinfo As TextInfo = culture.TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightpaymentNew"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.Amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", invoice.freightinvoiceid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pCurrencyid", invoice.Freight.myfreightcurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.AddWithValue("pCurrency", invoice.Freight.myfreightcurrency.currencysymbol)
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters.Item("payid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim freightpay As New freightpayment(.Parameters.Item("payid").Value)
                    Return freightpay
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
    ''' Records a payment with both a debit side and a credit side through addFreightUKAdminPayment;
    ''' each side has its own bank id, account id, item id, type and name. Here the date goes out as
    ''' pdate rather than pdatepaid. As with the other add methods, the result carries only the new
    ''' id.
    ''' </summary>
    Function addfreightUKAdminFeePayment(ByVal Drbankid As Short, DrAccID As Int32, DrAccItemID As Int32, DraccType As String, DraccName As String, Crbankid As Short, CrAccID As Int32, CrAccItemID As Int32, CraccType As String, CraccName As String) As freightpayment
        Dim cmd As New MySqlCommand
        Dim culture As New System.Globalization.CultureInfo("en-US", False)
        Dim textinfo As TextInfo = culture.TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addFreightUKAdminPayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdate", datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.Amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", invoice.freightinvoiceid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pCurrencyid", invoice.Freight.myfreightcurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pDrbankID", Drbankid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", DraccName)
                    .Parameters.AddWithValue("pCrbankID", Crbankid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)
                    .Parameters.AddWithValue("pCurrency", invoice.Freight.myfreightcurrency.currencysymbol)
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters.Item("payid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim freightpay As New freightpayment(.Parameters.Item("payid").Value)
                    Return freightpay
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
    ''' Posts a payment against the credit account passed in, with a bank id, through
    ''' addPrincipalfreightpayment. No invoice id or cheque is sent, but
    ''' invoice.Freight.myfreightcurrency is still read for the currency, so invoice must be set.
    ''' Returns True once the command has run and False on any exception, with no message box.
    ''' </summary>
    Function addPrincipalPayment(ByVal bnkID As Integer, ByVal CrAccID As Int32, ByVal CrAccItemID As Int32, ByVal CraccType As String, ByVal accName As String) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addPrincipalfreightpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.Amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    .Parameters.AddWithValue("pCurrencyid", invoice.Freight.myfreightcurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.AddWithValue("pCurrency", invoice.Freight.myfreightcurrency.currencysymbol)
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
    ''' Overload without a bank id: it sends the same fields minus pBankID to the same procedure. No
    ''' output parameter is read, so on success it returns a new freightpayment with id 0. The
    ''' caller can only test the result against Nothing to tell success from failure.
    ''' </summary>
    Function addPrincipalPayment(ByVal CrAccID As Int32, ByVal CrAccItemID As Int32, ByVal CraccType As String, ByVal accName As String) As freightpayment
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addPrincipalfreightpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.Amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pCurrencyid", invoice.Freight.myfreightcurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.AddWithValue("pCurrency", invoice.Freight.myfreightcurrency.currencysymbol)
                    .ExecuteNonQuery()
                    Dim freight As New freightpayment(0)
                    Return freight
                End With
            End If
        Catch ex As Exception
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Posts an expense payment with debit and credit account details through
    ''' addFreightExpensePayment. Unlike the invoice payments, it sends Description (already
    ''' upper-cased) and the cheque number, but no amount due, invoice id or bank name. userdetail,
    ''' cheque and invoice.Freight.myfreightcurrency must be set. Any exception gives False with no
    ''' message.
    ''' </summary>
    Function addFreightExpensePayment(ByVal DrAccID As Int32, ByVal DrAccItemID As Int32, ByVal DraccType As String, ByVal DraccName As String, ByVal bankid As Short,
                               ByVal CrAccID As Int32, ByVal CrAccItemID As Int32, ByVal CraccType As String, ByVal CraccName As String) As Boolean
        Dim cmd As New MySqlCommand
        Dim culture As New System.Globalization.CultureInfo("en-US", False)
        Dim textinfo As TextInfo = culture.TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addFreightExpensePayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("ppaymentuserid", userdetail.userid)
                    .Parameters.AddWithValue("pDescription", Description)
                    .Parameters.AddWithValue("pchequeNo", cheque.Number)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pCurrencyid", invoice.Freight.myfreightcurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", DraccName)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)
                    .Parameters.AddWithValue("pCurrency", invoice.Freight.myfreightcurrency.currencysymbol)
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
    ''' Lists the expense payments for the date in datepaid. Each row becomes a freightpayment with
    ''' zero amount due and balance, no cheque and no invoice. Its User is built from the id and
    ''' full name, and its charge carries only the row's currency and account. The description
    ''' passes through the constructor, so it comes back upper-cased.
    ''' </summary>
    Public Function selectfreightExpensesPayments() As ArrayList
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightExpensesPayments"
                    ' Set datepaid before calling; if it is left at its default, the procedure
                    ' receives Date.MinValue.
                    .Parameters.AddWithValue("pDate", datepaid)
                    Dim reder As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While reder.Read

                        ' The positional arguments follow the constructor order: id, amount due
                        ' (0), amount paid, balance (0), date, user, mode, cheque, invoice,
                        ' charge, description. Column values are Objects converted by late
                        ' binding. A DBNull in any of them throws, and the empty Catch then makes
                        ' the method return Nothing instead of a partial list.
                        Dim pay As New freightpayment(reder.Item("paymentid"), 0, reder.Item("amountpaid"), 0, reder.Item("datepaid"), New User(reder.Item("paymentuserid"), reder.Item("FullName"), "", "", "", Nothing, "", True, True), reder.Item("paymentmode"), Nothing, Nothing, New charge(0, "", "", 0, 0, New freightcurrency(reder.Item("CurrencyID"), reder.Item("CurrencySymbol")), 0, Nothing, Nothing, Nothing, New account(reder.Item("AccountID"), reder.Item("AccountName"))), reder.Item("Description"))

                        list.Add(pay)
                    End While
                    reder.Close()
                    Return list

                End With
            End If
        Catch ex As Exception

        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        ' Reached both when connect() fails and after the empty Catch, so the caller cannot tell a
        ' failed query from a failed connection.
        Return Nothing
    End Function

    ''' <summary>
    ''' Pays freight to the line rather than to an invoice. It sends invoice.Freight.freightid in
    ''' place of an invoice id, along with the cheque number and bank name, the bank id, the credit
    ''' account passed in and the freight currency. The result carries only the id returned in
    ''' payid.
    ''' </summary>
    Function addLineFreightPayment(ByVal bankid As Short, ByVal CrAccID As Int32, ByVal CrAccItemID As Int32, ByVal CraccType As String, ByVal accName As String) As freightpayment
        Dim cmd As New MySqlCommand
        Dim culture As New System.Globalization.CultureInfo("en-US", False)
        Dim textinfo As TextInfo = culture.TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addLinefreightpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.Amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pFreightID", invoice.Freight.freightid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pCurrencyid", invoice.Freight.myfreightcurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.AddWithValue("pCurrency", invoice.Freight.myfreightcurrency.currencysymbol)
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters.Item("payid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim freightpay As New freightpayment(.Parameters.Item("payid").Value)
                    Return freightpay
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
    ''' Runs a free-text search over freightpayments and returns objects that hold only
    ''' freightpaymentid. The input is split on spaces, and each word is tested against amountpaid,
    ''' paymentmode and clientname. The word groups are OR-ed, so a row matching any single word is
    ''' returned.
    ''' </summary>
    Function searchfreightpayment(ByVal sql As String) As ArrayList
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    ' cond is empty for the first word and ") or (" afterwards. str is empty
                    ' before the first field of each group and " or " after it. Together they put
                    ' separators only between items.
                    Dim cond As String = ""
                    Dim str As String = ""
                    Dim sql2 As String = ""
                    Dim varArray() As String = {"amountpaid", "paymentmode", "clientname"}
                    Dim idx As Integer = 0
                    For Each word As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        sql2 += cond
                        str = ""
                        For Each feld As String In varArray
                            sql2 += str
                            ' Only the field names from varArray and numbered placeholders go into
                            ' the SQL text; the user's words travel only as parameter values.
                            sql2 += feld + " like @word" + idx.ToString()
                            str = " or "
                        Next
                        ' Only a blank search yields an empty word. Its pattern is "%%", which
                        ' matches any non-NULL value.
                        .Parameters.AddWithValue("@word" + idx.ToString(), "%" + word + "%")
                        ' The counter gives each word its own placeholder, so @word0, @word1 and
                        ' so on never collide within one command.
                        idx += 1
                        cond = ") or ("
                    Next
                    ' The doubled parentheses close the groups opened through cond, so the
                    ' brackets balance for any number of words.
                    sql2 = "select * from freightpayments where ((" + sql2 + "))"
                    .CommandText = sql2
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader
                    While reader.Read
                        ' Only the id column is copied; every other field keeps its constructor
                        ' default.
                        Dim pay As New freightpayment(reader.Item("freightpaymentid"))
                        list.Add(pay)
                    End While
                    reader.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the payments for the client in invoice.client.clientid, so invoice and its client must
    ''' be set. Each row builds a payment with user id and cheque, plus a freightinvoice. That
    ''' invoice carries the norrarix with its OceanMaster bill of lading and container, the client
    ''' id, invoice user, number, date, notes, status and totals, and a Freight holding only the
    ''' currency symbol.
    ''' </summary>
    Function selectfreightpayment() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightpayments"
                    .Parameters.AddWithValue("pclientid", invoice.client.clientid)
                    Dim sdr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While sdr.Read
                        ' IIf evaluates both branches, which is harmless here because each branch
                        ' is a plain column read. A null chequeid becomes "0", a null cheque
                        ' number becomes "", and null notes become "". A null in any other column
                        ' throws during conversion, and the empty Catch then returns Nothing for
                        ' the whole call.
                        list.Add(New freightpayment(sdr.Item("paymentid"),
                                          sdr.Item("paymentamountdue"), sdr.Item("amountpaid"),
                                          sdr.Item("balance"), sdr.Item("datepaid"), New User(sdr.Item("paymentuserid")),
                                                    sdr.Item("paymentmode"), New chequenumber(IIf(sdr.Item("chequeid") Is DBNull.Value, "0", sdr.Item("chequeid")), IIf(sdr.Item("number") Is DBNull.Value, "", sdr.Item("number"))),
                                                         New freightinvoice(sdr.Item("invoiceid"), sdr.Item("invoiceamount"), New norrarix(sdr.Item("norrarixid"), , , New OceanMaster(, , , , sdr.Item("BillofLading"), , , , , , , , , , , , , , sdr.Item("Containernumber")), sdr.Item("housebilloflading")), New client(sdr.Item("clientid")), New User(sdr.Item("invoiceuserid")), sdr.Item("invoicenumber"),
                                                                   sdr.Item("invoicedate"), IIf(sdr.Item("invoicenotes") Is DBNull.Value, "", sdr.Item("invoicenotes")), sdr.Item("invoicestatus"), sdr.Item("totalamountpaid"), sdr.Item("amountdue"), , , New Freight(, , New freightcurrency(, , , sdr.Item("Currencysymbol"))))))
                    End While
                    sdr.Close()
                    Return list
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
    ''' Lists line freight payments for the dtfrm to dtTo range, as the procedure applies it. Each
    ''' payment gets an empty chequenumber. Its invoice holds only the norrarix (with ETA, bill of
    ''' lading, booking and container), the client id and name, a blank User, and a Freight with id,
    ''' amount, currency symbol and line freight.
    ''' </summary>
    Function selectLinefreightpayment(ByVal dtfrm As Date, ByVal dtTo As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightLinePayments"
                    .Parameters.AddWithValue("pDateFrom", dtfrm)
                    .Parameters.AddWithValue("pDateTo", dtTo)
                    Dim sdr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While sdr.Read
                        list.Add(New freightpayment(sdr.Item("paymentid"),
                                          sdr.Item("paymentamountdue"), sdr.Item("amountpaid"),
                                          sdr.Item("balance"), sdr.Item("datepaid"), New User(sdr.Item("paymentuserid")),
                                                    sdr.Item("paymentmode"), New chequenumber,
                                                         New freightinvoice(, , New norrarix(sdr.Item("norrarixid"), , , New OceanMaster(, sdr.Item("ETA"), , , sdr.Item("BillofLading"), sdr.Item("BookingNumber"), , , , , , , , , , , , , sdr.Item("Containernumber")), sdr.Item("housebilloflading")), New client(sdr.Item("clientid"), sdr.Item("ClientName")), New User, , , "", , , , , , New Freight(sdr.Item("FreightID"), sdr.Item("Freight"), New freightcurrency(, , , sdr.Item("Currencysymbol")), , , , , , sdr.Item("LineFreight")))))

                    End While
                    sdr.Close()
                    Return list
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
    ''' Returns the rows of selectchequepaymentdetails as payments carrying only their ids. The
    ''' procedure takes no parameters, so no property needs to be set first.
    ''' </summary>
    Function selectchequepaymentdetails() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequepaymentdetails"
                    Dim sdr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While sdr.Read
                        list.Add(New freightpayment(sdr.Item("freightpaymentid")))
                    End While
                    sdr.Close()
                    Return list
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
    ''' Lists payments for invoice.norrarix.norrarixid. Amount due is 0, and balance, user and
    ''' invoice are left unset.
    ''' </summary>
    Function selectFreightPaymentByHouse() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientFreightPayments"
                    ' invoice and invoice.norrarix must be set before the call. Otherwise the
                    ' NullReferenceException is swallowed and Nothing is returned.
                    .Parameters.AddWithValue("pHouseID", invoice.norrarix.norrarixid)
                    Dim sdr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While sdr.Read
                        list.Add(New freightpayment(sdr.Item("paymentid"), 0, sdr.Item("amountpaid"), , sdr.Item("datepaid"), , sdr.Item("paymentmode")))
                    End While
                    sdr.Close()
                    Return list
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
    ''' Reads every invoiceid from the invoiceids table and keeps only the last row read. With rows
    ''' 5, 7 and 9 in read order, the result holds a freightinvoice with id 9. The query has no
    ''' ORDER BY, so the row kept depends on the order the server returns. With no rows, it returns
    ''' a blank freightpayment whose invoice is Nothing, not Nothing itself.
    ''' </summary>
    Function selectinvoiceid() As freightpayment
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select invoiceid from invoiceids"
                    Dim sdr As MySqlDataReader = .ExecuteReader
                    Dim pay As New freightpayment
                    While sdr.Read()
                        ' The ninth positional argument is the invoice; every other field takes
                        ' its default.
                        pay = New freightpayment(, , , , , , , , New freightinvoice(sdr.Item("invoiceid")))
                    End While
                    sdr.Close()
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
    ''' Sends invoice.freightinvoiceid to editfreightpaymentinvoice and returns the affected-row
    ''' count converted to Boolean. A count of 0 gives False; any non-zero count, including -1,
    ''' gives True. Exceptions are swallowed and end at Return False.
    ''' </summary>
    Function Enterinvoiceid() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightpaymentinvoice"
                    .Parameters.AddWithValue("pinvoiceid", invoice.freightinvoiceid)
                    Return .ExecuteNonQuery()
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
    ''' Updates the row keyed by freightpaymentid with amount paid, date, mode, user and invoice id.
    ''' Amount due, balance, cheque and description are not sent. userdetail and invoice must be
    ''' set. It returns True once the command runs, regardless of rows affected, so an id that
    ''' matches no row still gives True.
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
                    .Parameters.AddWithValue("ppaymode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", invoice.freightinvoiceid)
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
    ''' A narrower update than editfreightpayment: it sends id, amount paid, mode, user and date but
    ''' no invoice id, so invoice may be Nothing here. On error it shows the message before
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
    ''' Deletes by freightpaymentid through deletefreightpayment. Returns 1 when the procedure ran
    ''' without error, or 0 after an exclamation box on failure or when there is no connection. A 1
    ''' does not confirm that a row was actually removed.
    ''' </summary>
    Function deletefreightpayment() As Integer
        Dim res As New MySqlCommand
        Try
            If connect() Then
                With res
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletefreightpayment"
                    .Parameters.AddWithValue("pPayID", freightpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If res.Connection IsNot Nothing Then res.Connection.Close()
            res.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Same contract as deletefreightpayment, but through DeleteFreightExpensesPayment; the key is
    ''' again this object's freightpaymentid.
    ''' </summary>
    Function deletefreightExpensepayment() As Integer
        Dim res As New MySqlCommand
        Try
            If connect() Then
                With res
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteFreightExpensesPayment"
                    .Parameters.AddWithValue("pPayID", freightpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If res.Connection IsNot Nothing Then res.Connection.Close()
            res.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Unlike the other deletes, this takes the payment id, freight id and amount as arguments and
    ''' reads none of this object's properties. Any instance, even a blank one, can make the call.
    ''' </summary>
    Function deleteLinefreightpayment(ByVal payid As Integer, ByVal amt As Decimal, ByVal frID As Integer) As Integer
        Dim res As New MySqlCommand
        Try
            If connect() Then
                With res
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteLinefreightpayment"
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
            If res.Connection IsNot Nothing Then res.Connection.Close()
            res.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Lists payments for a month and year, both passed as strings to selectFreightPaymentList.
    ''' Each row builds an invoice with an empty OceanMaster, the client id and name, notes from the
    ''' notes column with no null guard, and the invoice type. No cheque or freight currency is
    ''' attached. On error it shows the message and returns Nothing.
    ''' </summary>
    Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList
        Dim res As New MySqlCommand
        Try
            If connect() Then
                With res
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    Dim reader As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While reader.Read
                        list.Add(New freightpayment(reader.Item("paymentid"),
                                          reader.Item("paymentamountdue"), reader.Item("amountpaid"),
                                          reader.Item("balance"), reader.Item("datepaid"), New User(reader.Item("paymentuserid")),
                                                    reader.Item("paymentmode"), Nothing,
                                                         New freightinvoice(reader.Item("invoiceid"), reader.Item("invoiceamount"), New norrarix(reader.Item("norrarixid"), , , New OceanMaster, reader.Item("housebilloflading")), New client(reader.Item("clientid"), reader.Item("ClientName")), New User(), reader.Item("invoicenumber"), reader.Item("invoicedate"), reader.Item("notes"), reader.Item("invoicestatus"), reader.Item("totalamountpaid"), reader.Item("amountdue"), reader.Item("invoicetype"))))
                    End While
                    reader.Close()
                    Return list

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If res.Connection IsNot Nothing Then res.Connection.Close()
            res.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Date-range overload that calls the same procedure name with pdatefrom and pdateto. Unlike
    ''' the month overload, it reads invoicenotes with a null guard, fills bill of lading, booking
    ''' and container on the OceanMaster, and attaches a Freight carrying the currency symbol.
    ''' </summary>
    Function selectPaymentList(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim res As New MySqlCommand
        Try
            If connect() Then
                With res
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightPaymentList"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    Dim reader As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While reader.Read
                        list.Add(New freightpayment(reader.Item("paymentid"),
                                          reader.Item("paymentamountdue"), reader.Item("amountpaid"),
                                          reader.Item("balance"), reader.Item("datepaid"), New User(reader.Item("paymentuserid")),
                                                    reader.Item("paymentmode"), Nothing,
                                                         New freightinvoice(reader.Item("invoiceid"), reader.Item("invoiceamount"), New norrarix(reader.Item("norrarixid"), , , New OceanMaster(, , , , reader.Item("BillofLading"), reader.Item("BookingNumber"), , , , , , , , , , , , , reader.Item("Containernumber")), reader.Item("housebilloflading")), New client(reader.Item("clientid"), reader.Item("clientName")), New User(), reader.Item("invoicenumber"), reader.Item("invoicedate"), IIf(reader.Item("invoicenotes") Is DBNull.Value, "", reader.Item("invoicenotes")), reader.Item("invoicestatus"), reader.Item("totalamountpaid"), reader.Item("amountdue"), , , New Freight(, , New freightcurrency(, , , reader.Item("Currencysymbol"))))))
                    End While
                    reader.Close()
                    Return list

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If res.Connection IsNot Nothing Then res.Connection.Close()
            res.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a one-element list holding the PrincipalFreightLiability output of
    ''' freightPrincipalsummary. A NULL output becomes 0.0, which is a Double, while a non-null
    ''' output stays the provider's Decimal. Callers must handle the element as either type.
    ''' </summary>
    Function freightPrincipalsummary() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "freightPrincipalsummary"
                    .Parameters.Add("PrincipalFreightLiability", MySqlDbType.Decimal)
                    .Parameters.Item("PrincipalFreightLiability").Direction = ParameterDirection.Output

                    Dim retv(1) As Decimal
                    .ExecuteNonQuery()
                    Dim list As New ArrayList
                    ' IIf reads .Value in both branches. That is harmless because reading an
                    ' output parameter twice gives the same value.
                    list.Add(IIf(.Parameters.Item("PrincipalFreightLiability").Value Is DBNull.Value, 0.0, .Parameters.Item("PrincipalFreightLiability").Value))
                    Return list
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
    ''' Same pattern for totalFreightLiability from freightLineLiability: one element, 0.0 as a
    ''' Double when the output is NULL, otherwise the Decimal value. After an error message it
    ''' returns Nothing.
    ''' </summary>
    Function freightLineLiability() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "freightLineLiability"
                    .Parameters.Add("totalFreightLiability", MySqlDbType.Decimal)
                    .Parameters.Item("totalFreightLiability").Direction = ParameterDirection.Output

                    Dim retv(1) As Decimal
                    .ExecuteNonQuery()
                    Dim list As New ArrayList
                    list.Add(IIf(.Parameters.Item("totalFreightLiability").Value Is DBNull.Value, 0.0, .Parameters.Item("totalFreightLiability").Value))
                    Return list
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

End Class
