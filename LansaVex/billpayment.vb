' Records payments made against bills and reads them back from a MySQL database, mostly through
' stored procedures. The add, edit and delete methods take their procedure arguments from the
' object's own properties, so callers set mybill, userdetail, amountpaid and the rest first, then
' call the method. Every database method reuses the single _cm command: it calls connect(), binds
' the command to _cn, runs it, and closes the command's connection in Finally whether the call
' succeeded or not. The list queries turn each reader row into a new billpayment and return an
' ArrayList of them, or Nothing when connect() fails or an exception is caught.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class billpayment
    ''' <summary>
    ''' Key of the payment row; editamountpaid and deletebillpayment send it, and most queries fill
    ''' only this property on the objects they return.
    ''' </summary>
    Public Property billpaymentid As Integer
    Public Property amountpaid As Decimal
    ''' <summary>
    ''' Only editamountpaid sends this value; selectchequepaymentdetails fills it from the
    ''' billbalance column.
    ''' </summary>
    Public Property billamountdue As Decimal
    ''' <summary>
    ''' Sent as pbalance only by the first two addbillpayment overloads.
    ''' </summary>
    Public Property balance As Decimal
    ''' <summary>
    ''' A Date left at Nothing is DateTime.MinValue, and that value is sent as pDatePaid if the
    ''' caller never sets it.
    ''' </summary>
    Public Property datepaid As Date
    ''' <summary>
    ''' Read without a null check by every add overload and editamountpaid; a Nothing here raises an
    ''' exception, which is caught, shown in a MsgBox, and turned into a False or 0 result.
    ''' </summary>
    Public Property userdetail As User
    Public Property paymentmode As String
    Public Property cheque As String
    ''' <summary>
    ''' Supplies Billid to the add and edit calls and shippingagent.name to selectbillamountdue.
    ''' </summary>
    Public Property mybill As bill
    ''' <summary>
    ''' One command per instance, shared by all methods; it keeps its parameters between calls,
    ''' which is why most methods clear them before adding new ones.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Every argument is optional, so the queries can build an object from an id alone, as in New
    ''' billpayment(rd("billpaymentid")). The order differs from the property order: the bill is
    ''' second, the user sixth and the amount due seventh.
    ''' </summary>
    Public Sub New(Optional ByVal pbillpaymentid As Integer = 0, Optional pbill As bill = Nothing, Optional ByVal pamountpaid As Decimal = 0, Optional pbalance As Decimal = 0,
                   Optional ByVal pdatepaid As Date = Nothing, Optional puser As User = Nothing, Optional pbillamountdue As Decimal = 0, Optional ppaymentmode As String = "", Optional pcheque As String = "")
        billpaymentid = pbillpaymentid
        billamountdue = pbillamountdue
        amountpaid = pamountpaid
        balance = pbalance
        datepaid = pdatepaid
        userdetail = puser
        paymentmode = ppaymentmode
        cheque = pcheque
        mybill = pbill

    End Sub
    ''' <summary>
    ''' Sends balance, amountpaid, mybill.Billid, the cheque text, paymentmode and the user id to
    ''' addbillpayment. Returns True once the procedure runs, and False if connect() fails or an
    ''' exception is caught and shown.
    ''' </summary>
    Public Function addbillpayment() As Boolean
        Dim cultureinfo As CultureInfo = New CultureInfo("en-US", False)
        Dim textinfo As TextInfo = cultureinfo.TextInfo
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbillpayment"
                    ' Clearing first stops parameters from an earlier call on this instance, such
                    ' as the TransactionNo output, from being sent with this one.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbalance", balance)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pbillid", mybill.Billid)
                    .Parameters.AddWithValue("pCheque", cheque)
                    .Parameters.AddWithValue("ppaymode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection closes after a
                    ' successful call too.
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The check is needed because Connection stays Nothing if connect() has failed before
            ' any command was bound.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Takes the bill id and cheque number as arguments instead of reading mybill and cheque, so
    ''' mybill may be Nothing here; the cheque number is sent as an Integer, not as text. userdetail
    ''' must still be set.
    ''' </summary>
    Public Function addbillpayment(vchequeNo As Integer, vbankid As Integer, vbillid As Integer) As Boolean
        Dim cultureinfo As CultureInfo = New CultureInfo("en-US", False)
        Dim textinfo As TextInfo = cultureinfo.TextInfo
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbillpayment"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbalance", balance)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pbillid", vbillid)
                    .Parameters.AddWithValue("pCheque", vchequeNo)
                    .Parameters.AddWithValue("ppaymode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Calls addbillpaymentAmount with twelve inputs and reads the TransactionNo output it sets.
    ''' The Object value converts to the Integer result when returned; if the procedure sets 57, the
    ''' method returns 57. A failed connect() or a caught exception gives 0.
    ''' </summary>
    Public Function addbillpaymentAmount(vbankid As Integer, CrAccountID As Integer,
               CrAccountItemID As Integer, CrAccountType As String,
               AccountName As String, vendorID As Integer, curID As Integer) As Integer

        Dim cultureinfo As CultureInfo = New CultureInfo("en-US", False)
        Dim textinfo As TextInfo = cultureinfo.TextInfo
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbillpaymentAmount"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pBillID", mybill.Billid)
                    .Parameters.AddWithValue("pbillamountpaid", amountpaid)
                    .Parameters.AddWithValue("pChequeNo", cheque)
                    .Parameters.AddWithValue("pVendorID", vendorID)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pDatePaid", datepaid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pCrAccountName", AccountName)
                    .Parameters.AddWithValue("pCurrencyID", curID)
                    ' The output parameter is added after Clear and its Direction is set before
                    ' ExecuteNonQuery, so the driver fills its Value when the procedure runs.
                    .Parameters.Add("TransactionNo", MySqlDbType.Int32)
                    .Parameters.Item("TransactionNo").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' If the procedure leaves TransactionNo null, the conversion to Integer throws
                    ' inside Try, and the method shows the message and returns 0.
                    Dim str = .Parameters.Item("TransactionNo").Value
                    Return str
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Uses the same procedure name as the first overload but sends a different parameter set: the
    ''' amount as pbillamountpaid, the cheque as pChequeNo, and the bank, date, credit account,
    ''' currency and exchange rate. The procedure has to accept these names for the call to succeed.
    ''' </summary>
    Public Function addbillpayment(vbankid As Integer, CrAccountID As Integer, CrAccountItemID As Integer, CrAccountType As String, AccountName As String, curId As Integer, fxRate As Decimal) As Boolean
        Dim cultureinfo As CultureInfo = New CultureInfo("en-US", False)
        Dim textinfo As TextInfo = cultureinfo.TextInfo
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbillpayment"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbillamountpaid", amountpaid)
                    .Parameters.AddWithValue("pbillid", mybill.Billid)
                    .Parameters.AddWithValue("pChequeNo", cheque)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pDatePaid", datepaid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pCrAccountName", AccountName)
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    .Parameters.AddWithValue("pExchangeRate", fxRate)
                    .ExecuteNonQuery()

                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Unlike the other methods, this one also empties the parameter list afterwards, so
            ' the shared command holds none after the call.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    Public Function searchclientpayment(ByVal sql As String) As ArrayList
        Try
            If connect() Then


                With _cm
                    .Connection = _cn
                    Dim str As String = ""
                    Dim c As String = ""
                    Dim c2 As String = ""
                    ' Only these fixed column names are joined into the SQL text; the user's words
                    ' reach the query only as parameter values.
                    Dim arr As String() = New String() {"amountpaid", "paymentmode", "clientname"}
                    ' Double spaces are dropped. Only a blank search keeps one empty word, and
                    ' "%%" then matches every non-null value.
                    Dim mysql1 = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim n As Integer = 0
                    .Parameters.Clear()

                    For Each s In mysql1
                        ' str is empty on the first word and ") or (" after that, so each word's
                        ' group of column tests is closed and a new one opened.
                        c2 &= str
                        ' Resetting c means the first column test in each group has no leading "
                        ' or ".
                        c = ""
                        For Each i In arr
                            c2 &= c
                            c2 &= i & " like @w" & n
                            c = " or "
                        Next
                        ' The parameter number n matches the @w number used in this word's group,
                        ' so each word binds to its own three column tests.
                        .Parameters.AddWithValue("@w" & n, "%" & s & "%")
                        n += 1
                        str = ") or ("
                    Next
                    ' The two outer parentheses on each side pair with the ") or (" separators to
                    ' close the first and last groups.
                    c2 = "select * from clientpayments where ((" & c2 & "))"
                    .CommandText = c2
                    .CommandType = CommandType.Text
                    Dim b As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader
                    While rd.Read
                        Dim p As New billpayment(rd("billpaymentid"))
                        b.Add(p)
                    End While
                    rd.Close()
                    Return b


                End With

            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Runs selectchequepaymentdetails with no arguments and builds a billpayment from each row
    ''' with the amounts, date and bill balance filled in.
    ''' </summary>
    Public Function selectchequepaymentdetails() As ArrayList
        Try
            If connect() Then


                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequepaymentdetails"
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        ' Arguments are positional: id, no bill, amountpaid, balance, datepaid,
                        ' the user skipped, and billbalance as billamountdue.
                        Dim bank As New billpayment(rd("billpaymentid"), Nothing, rd("amountpaid"), rd("balance"), rd("datepaid"), , rd("billbalance"))
                        b.Add(bank)
                    End While
                    rd.Close()
                    Return b
                End With

            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Runs selectvendortopaybill but reads no column values; each row yields a billpayment holding
    ''' a new, empty bill, so only the row count reaches the caller.
    ''' </summary>
    Public Function selectvendor4payment() As ArrayList
        Try
            If connect() Then


                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendortopaybill"
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim bank As New billpayment(, New bill, , , , )
                        b.Add(bank)
                    End While
                    rd.Close()
                    Return b
                End With

            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Filters amounts due by vendor name, read from mybill.shippingagent.name; both mybill and its
    ''' shippingagent must be set before the call.
    ''' </summary>
    Public Function selectbillamountdue() As ArrayList
        Try
            If connect() Then


                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbillamountdue"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvendor", mybill.shippingagent.name)

                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim bill As New billpayment(rd("billpaymentid"))
                        b.Add(bill)
                    End While
                    rd.Close()
                    Return b
                End With

            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Runs a text query on invoicenumbers and returns a billpayment with default values, a fresh
    ''' instance whether the query finds rows or not. It returns Nothing only when connect() fails
    ''' or an exception is caught.
    ''' </summary>
    Public Function selectInvoiceNumber() As billpayment
        Try
            If connect() Then


                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select invoicenumber from invoicenumbers"

                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim bill As New billpayment
                    While rd.Read
                        bill = New billpayment()

                    End While
                    rd.Close()
                    Return bill
                End With

            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the id, amount, mode, amount due, user and bill id to editamountpaidbill. It returns
    ''' True after the call and False after a caught exception. When connect() fails, it reaches End
    ''' Function and returns False, the Boolean default.
    ''' </summary>
    Public Function editamountpaid() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaidbill"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbillpaymentid", billpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pbillamountdue", billamountdue)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pbillid", mybill.Billid)

                    .ExecuteNonQuery()
                    Return True

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    Public Function selectbillpaymentbyid(sid As Integer) As ArrayList
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The CommandType assignment that follows replaces StoredProcedure, so this
                    ' string runs as SQL text. sid is an Integer, so the text holds only its
                    ' digits; 12 gives "where id = 12".
                    .CommandText = "select * from billpayments where id = " & sid
                    .CommandType = CommandType.Text
                    Dim ds As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim bill As billpayment
                    While rd.Read
                        bill = New billpayment(rd("billpaymentid"))
                        ds.Add(bill)
                    End While
                    rd.Close()
                    Return ds
                End With

            End If
        Catch ex As Exception
            Return Nothing

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes by billpaymentid and reports the outcome as an Integer: 1 after the procedure runs,
    ''' 0 when connect() fails or an exception is caught and shown with an exclamation icon.
    ''' </summary>
    Public Function deletebillpayment() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletebillpayment"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbillpaymentid", billpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Passes the year string as given to selectInvoices and returns one id-only billpayment per
    ''' row.
    ''' </summary>
    Public Function selectInvoices(year As String) As ArrayList
        Try
            If connect() Then


                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoices"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("pyear", year)

                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim bill As New billpayment(rd("billpaymentid"))
                        b.Add(bill)
                    End While
                    rd.Close()
                    Return b
                End With

            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Passes both dates unchanged as pdatefrom and pdateto; how the range is applied is up to the
    ''' procedure.
    ''' </summary>
    Public Function selectbillList(adate1 As Date, adate2 As Date) As ArrayList
        Try
            If connect() Then


                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbillList"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)

                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim bill As New billpayment(rd("billpaymentid"))
                        b.Add(bill)
                    End While
                    rd.Close()
                    Return b
                End With

            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Of the query methods, only this one shows the exception message before returning Nothing.
    ''' </summary>
    Public Function selectPaymentList(month As String, year As String) As ArrayList
        Try
            If connect() Then


                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)

                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim bill As New billpayment(rd("billpaymentid"))
                        b.Add(bill)
                    End While
                    rd.Close()
                    Return b
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function
End Class
