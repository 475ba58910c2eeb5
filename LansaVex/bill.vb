' Models a vendor bill and runs all of its database work. Each instance holds bill values, and a
' method either sends them to a MySQL stored procedure or turns each returned row into a new bill,
' collecting the bills in an ArrayList. Write methods read their inputs from the instance's
' properties (vendor, user, charge, currency, dates, amounts), so those must be set before the
' call. List methods fill only the fields their row carries and leave the rest at constructor
' defaults. Most methods share the one command in _cm and give it the connection _cn once
' connect() returns True; four build their own command and dispose it. Each database method
' catches any exception, shows its message in a message box, and returns Nothing, False or 0
' instead of throwing.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Serializable bill entity whose private fields back the properties below. The constructor sets
''' every field except _cm through those properties.
''' </summary>
<Serializable()> Public Class bill
    Private _billid As Integer
    Private _billamount As Decimal
    Private _billInvoicenumber As String
    Private _billDate As Date
    Private _user As User
    Private _billPayByDate As Date
    ''' <summary>
    ''' Holds the bill's vendor, exposed as the shippingagent property and read by combovendor.
    ''' Several list methods build it with id 0 and only a name, so its id is not meaningful on
    ''' those rows.
    ''' </summary>
    Private _vendor As shippingagent
    Private _billchargetype As charge
    Private _billdescription As String
    Private _billbalance As Decimal
    Private _taxpaid As Decimal
    ''' <summary>
    ''' Stored as Decimal but exposed through the untyped BillTotalPaid property, whose setter
    ''' converts with CDec.
    ''' </summary>
    Private _billtotalpaid As Decimal
    ''' <summary>
    ''' Set only by selectAllUnpaidbills and selectpaidunpaidbills1 from their rows; no write method
    ''' here reads it.
    ''' </summary>
    Private _Account As account
    Private _qty As Integer
    Private _costPrice As Decimal
    Private _Currency As freightcurrency
    ''' <summary>
    ''' One command created with the instance and reused by most methods. Each method sets
    ''' CommandText and CommandType again, and those that add parameters clear the collection first.
    ''' Because the command is shared, each method closes the reader it opens before it returns
    ''' normally.
    ''' </summary>
    Private _cm As MySqlCommand = New MySqlCommand
    ''' <summary>
    ''' Amount sent as pWHTAmount by ApplyBillWHT; of the readers, only selectpaidunpaidbills1 fills
    ''' it from a row.
    ''' </summary>
    Public Property WithholdingTax As Decimal
    ''' <summary>
    ''' Filled from rows by addbill, selectAllUnpaidbills, selectpaidunpaidbills1 and editbill; no
    ''' method here sends it to the database.
    ''' </summary>
    Public Property BillAccountItem As accountItem
    ''' <summary>
    ''' Every argument is optional so list methods can fill only the columns their query returns,
    ''' often by name (pbillbalance:=, pvendor:=). A Date left at Nothing becomes Date.MinValue and
    ''' a Decimal or Integer becomes 0, so an unset pay-by date cannot be told apart from
    ''' Date.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal pbillid As Integer = 0,
                   Optional ByVal pbillamount As Decimal = 0,
                   Optional ByVal pbilltotalpaid As Decimal = 0,
                   Optional ByVal pbillbalance As Decimal = 0,
                   Optional ByVal pvendor As shippingagent = Nothing,
                   Optional ByVal pbillchargetype As charge = Nothing,
                   Optional ByVal puser As User = Nothing,
                   Optional ByVal pbillInvoicenumber As String = "",
                   Optional ByVal pbillDate As Date = Nothing,
                   Optional ByVal pDescription As String = "",
                   Optional ByVal pBillPayByDate As Date = Nothing, Optional ByVal pTaxPaid As Decimal = 0,
                   Optional ByVal pAccount As account = Nothing, Optional pQty As Integer = 0,
                   Optional pCostprice As Decimal = 0, Optional ByVal pCurrency As freightcurrency = Nothing, Optional pBillAccountItem As accountItem = Nothing, Optional pWHT As Decimal = 0)

        ' Values pass through the properties rather than the fields, so BillTotalPaid's CDec
        ' conversion also applies to pbilltotalpaid.
        Billid = pbillid
        Billamount = pbillamount
        shippingagent = pvendor
        Billchargetype = pbillchargetype
        user = puser
        BillInvoicenumber = pbillInvoicenumber
        BillDate = pbillDate
        BillTotalPaid = pbilltotalpaid
        billbalance = pbillbalance
        Billdescription = pDescription
        BillPayByDate = pBillPayByDate
        TaxPaid = pTaxPaid
        Account = pAccount
        BillQty = pQty
        BillCostPrice = pCostprice
        Currency = pCurrency
        BillAccountItem = pBillAccountItem
        WithholdingTax = pWHT
    End Sub
    ''' <summary>
    ''' Calls ReversebillWithHoldingTax with this bill's id and the acting user's id. If user is
    ''' Nothing, user.userid throws, and the Catch turns that into a message box and False. If
    ''' connect() returns False, no Return runs and the function yields the Boolean default False.
    ''' </summary>
    Public Function ReverseWHT() As Boolean
        ' A private command, disposed in Finally, keeps this call apart from the shared _cm and
        ' its parameters.
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ReversebillWithHoldingTax"
                    .Parameters.AddWithValue("pbillID", Billid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            ' The error is shown and not rethrown, so callers learn of the failure only through
            ' the False result.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after the Return inside Try, so the connection is closed on
            ' success and on failure. When connect() returned False, Connection was never assigned
            ' and nothing is closed.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Posts this bill's withholding tax. The amount, date, vendor id and user id come from the
    ''' instance. The debit account, the credit WHT account, the exchange rate and the currency id
    ''' all come from the arguments, not from Currency. Set WithholdingTax first; left at its
    ''' default, 0 is sent. Returns True once the procedure runs, and False on any exception or when
    ''' connect() fails.
    ''' </summary>
    Public Function ApplyBillWHT(ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal DraccName As String, ByVal CrAccIDWHT As Integer, ByVal CrAccItemIDWHT As Integer, ByVal CraccTypeWHT As String, ByVal CraccNameWHT As String, ByVal vExchRate As Decimal, ByVal vCurId As Integer) As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyBillWithHoldingTax"
                    .Parameters.AddWithValue("pBillid", Billid)
                    ' shippingagent must hold a real vendor id here; a vendor built with id 0 by a
                    ' list method would send 0.
                    .Parameters.AddWithValue("pVendorId", shippingagent.shippingagentid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pDate", BillDate)
                    .Parameters.AddWithValue("pWHTAmount", WithholdingTax)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", DraccName)
                    .Parameters.AddWithValue("pCrAccountIDWHT", CrAccIDWHT)
                    .Parameters.AddWithValue("pCrAccountItemIDWHT", CrAccItemIDWHT)
                    .Parameters.AddWithValue("pCrAccountTypeWHT", CraccTypeWHT)
                    .Parameters.AddWithValue("pCrAccountNameWHT", CraccNameWHT)
                    .Parameters.AddWithValue("pExchangeRate", vExchRate)
                    .Parameters.AddWithValue("pCurrencyId", vCurId)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Inserts this bill through the addbill procedure and returns the result-set rows, each turned
    ''' into a bill. shippingagent, user, Billchargetype (with its accountItem and that item's
    ''' Account) and Currency must all be set. If any of them is Nothing, the property access
    ''' throws, a message is shown and Nothing is returned.
    ''' </summary>
    Public Function addbill(ByVal txTableID As Int16, ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CrAccName As String, ByVal CracctType As String) As ArrayList
        Dim dr As MySqlDataReader
        Dim objCultureInfo As System.Globalization.CultureInfo = New CultureInfo("en-US", False)
        Dim objTextInfo As TextInfo = objCultureInfo.TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbill"
                    ' Removes parameters left on the shared command by an earlier call before this
                    ' call adds its 22.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbillamount", Billamount)
                    .Parameters.AddWithValue("pvendorid", shippingagent.shippingagentid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pInvoicenumber", BillInvoicenumber)
                    .Parameters.AddWithValue("pbillDate", BillDate)
                    .Parameters.AddWithValue("pchargeid", Billchargetype.chargeid)
                    .Parameters.AddWithValue("pDescription", Billdescription)
                    .Parameters.AddWithValue("pBillPayByDate", BillPayByDate)
                    ' All four debit values (account id, item id, type and name) come from the
                    ' charge's account item and its Account; the four credit values come from the
                    ' caller's arguments.
                    .Parameters.AddWithValue("pDrAccountID", Billchargetype.accountItem.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", Billchargetype.accountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountType", Billchargetype.accountItem.AccountItemType)
                    .Parameters.AddWithValue("pDrAccountName", Billchargetype.accountItem.Account.accountName)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountName", CrAccName)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pTaxPaid", TaxPaid)
                    ' txTableID is an Int16, sent as pTaxTableID beside the tax amount taken from
                    ' TaxPaid.
                    .Parameters.AddWithValue("pTaxTableID", txTableID)
                    .Parameters.AddWithValue("pQty", BillQty)
                    .Parameters.AddWithValue("pCostPrice", BillCostPrice)
                    ' The id and the rate both come from the same Currency object, so the rate
                    ' sent is the one already stored on it.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pCurrencyRate", Currency.exchangerate)
                    ' Uses ExecuteReader because the call returns a result set that becomes the
                    ' returned list.
                    dr = .ExecuteReader()

                    Dim objbill As bill
                    Dim arybill As New ArrayList
                    While dr.Read
                        ' Only the vendor name is known from the row, so the vendor id is 0. User
                        ' and account are left as Nothing; the currency and payable item are read,
                        ' as the bill list shows them.
                        objbill = New bill(CInt(dr.Item("billid")), CDec(dr.Item("billamount")), CDec(dr.Item("billtotalpaid")),
                                           CDec(dr.Item("billbalance")),
                                           New shippingagent(0, CStr(dr.Item("VendorName")), "", "", "", "", "", "", ""),
                                           New charge(CInt(dr.Item("chargeid")),
                                                      CStr(dr.Item("chargename")), CStr(dr.Item("chargeType"))), Nothing,
                                           CStr(dr.Item("billinvoicenumber")),
                                           CDate(dr.Item("billdate")), CStr(dr.Item("billDescription")), CDate(dr.Item("billPayBydate")),
                                           CDec(dr.Item("billTaxPaid")), Nothing, CInt(dr.Item("BillQty")), CDec(dr.Item("BillCostPrice")),
                                           New freightcurrency(CInt(dr.Item("CurrencyId")), CStr(dr.Item("CurrencyName")), CDec(dr.Item("ExchangeRate")), CStr(dr.Item("CurrencySymbol"))),
                                           New accountItem(CInt(dr.Item("BillAccountItemId")), CStr(dr.Item("accountItemName")), CStr(dr.Item("AccountType")), 0,
                                                           New account(CInt(dr.Item("BillAccountId")), CStr(dr.Item("AccountName")), CStr(dr.Item("AccountType")), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ""))

                        arybill.Add(objbill)
                    End While
                    ' The reader is closed before the list is returned; Finally then closes the
                    ' connection.
                    dr.Close()
                    Return arybill
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached only when connect() returned False or an exception was caught.
        Return Nothing
    End Function
    ''' <summary>
    ''' Splits sql on spaces into words and selects bills joined to their project where, for any
    ''' word, billbalance, the project description or the shippingagent column contains that word.
    ''' Each word gets its own parameter, so word text stays out of the SQL string; only the fixed
    ''' field names and parameter names are concatenated. A Nothing argument throws at sql.Trim, and
    ''' the method returns Nothing.
    ''' </summary>
    Public Function searchbill(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    ' currentChar is the separator written before each word's group: empty for the
                    ' first word, then ") or (" for every later one.
                    Dim currentChar = ""
                    Dim tmp = ""
                    Dim whereClause = ""
                    Dim fieldNames() = {"billbalance", "om.projectDescription", "shippingagent"}
                    Dim keyIndex As Integer = 0
                    .Parameters.Clear()
                    ' Blank input becomes a single empty word whose pattern is %%, which matches
                    ' any non-null value. RemoveEmptyEntries drops runs of spaces, so "a  b" gives
                    ' two words, not three.
                    For Each key As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        whereClause += currentChar
                        tmp = ""
                        For Each item In fieldNames
                            whereClause += tmp
                            ' For the input "abc def", the first pass writes "billbalance like
                            ' @searchKey0 or om.projectDescription like @searchKey0 or
                            ' shippingagent like @searchKey0". The second pass adds ") or (" and
                            ' the same three tests against @searchKey1.
                            whereClause += item & " like @searchKey" & keyIndex
                            tmp = " or "
                        Next
                        ' The % on both sides makes like a contains-match: the key abc matches
                        ' xabcx. The parameter index matches the name used in this word's group.
                        .Parameters.AddWithValue("@searchKey" & keyIndex, "%" & key & "%")
                        keyIndex += 1
                        currentChar = ") or ("
                    Next
                    ' The outer "((" and "))" close the groups that ") or (" separates, giving
                    ' "bl.projectid=om.projectid and ((group0) or (group1))", so the join
                    ' condition applies to every group.
                    whereClause = "select * from bills bl,projects om where bl.projectid=om.projectid and ((" & whereClause & "))"
                    .CommandText = whereClause
                    .CommandType = CommandType.Text
                    Dim arybill As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' A null billtotalpaid becomes 0. The vendor gets only its id from the
                        ' shippingagent column, and charge and user stay Nothing.
                        Dim objbill As New bill(CInt(dr.Item("billid")),
                                                CDec(dr.Item("billamount")),
                                                CDec(IIf(dr.Item("billtotalpaid") Is DBNull.Value, 0.0, dr.Item("billtotalpaid"))),
                                                CDec(dr.Item("billbalance")),
                                                New shippingagent(CInt(dr.Item("shippingagent")), "", "", "", "", "", "", "", ""),
                                                Nothing,
                                                Nothing, "")
                        arybill.Add(objbill)
                    End While
                    dr.Close()
                    Return arybill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectbillbyproject and maps each row to a bill with the vendor name (id 0), charge id
    ''' and name, invoice number and bill date. Description, pay-by date, tax and currency stay at
    ''' constructor defaults.
    ''' </summary>
    Public Function selectbillbyproject() As ArrayList
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbillbyproject"
                    dr = .ExecuteReader
                    Dim bill__1 As bill
                    Dim arybill As New ArrayList

                    While dr.Read
                        bill__1 = New bill(CInt(dr.Item("billid")),
                                         CDec(dr.Item("billamount")), CDec(dr.Item("billtotalpaid")),
                                         CDec(dr.Item("billbalance")),
                                         New shippingagent(0, CStr(dr.Item("vendorname")), "", "", "", "", "", "", ""),
                                         New charge(CInt(dr.Item("chargeid")), CStr(dr.Item("charge"))),
                                         Nothing, CStr(dr.Item("billinvoicenumber")), CDate(dr.Item("billdate")))
                        arybill.Add(bill__1)
                    End While
                    dr.Close()
                    Return arybill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one bill per row of SelectCreditorBalances, used as a holder for a creditor balance.
    ''' Only billbalance and the vendor (id and name) are set directly. The row's account item and
    ''' its account are passed into the charge constructor, with the other charge arguments left
    ''' zero, empty or Nothing.
    ''' </summary>
    Public Function selectCreditorBalances() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectCreditorBalances"
                    dr = .ExecuteReader
                    Dim vBill As bill
                    Dim aryBill As New ArrayList
                    While dr.Read
                        ' Named arguments leave bill id, amounts, dates and user at their
                        ' defaults.
                        vBill = New bill(pbillbalance:=CDec(dr.Item("BillBalance")),
                                         pvendor:=New shippingagent(CInt(dr.Item("VendorID")), CStr(dr.Item("shippingagentname")), "", "", "", "", "", "", ""),
                                         pbillchargetype:=New charge(0, "", "", 0, 0, Nothing, 0, Nothing, Nothing,
                                                                     New accountItem(CInt(dr.Item("AccountItemID")),
                                                                                     CStr(dr.Item("AccountItemName")),
                                                                                     CStr(dr.Item("AccountType")), 0,
                                                                                     New account(CInt(dr.Item("AccountID")),
                                                                                                 CStr(dr.Item("AccountName")), "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ""),
                                                                     Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing))
                        aryBill.Add(vBill)
                    End While
                    dr.Close()
                    Return aryBill
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' One bill per row of selectVendorTransactionsBalance. It holds the row's Balance in
    ''' billbalance and a vendor with id, name, address, city, email, phone and country. Every other
    ''' bill field keeps its constructor default.
    ''' </summary>
    Public Function selectVendorBalances() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectVendorTransactionsBalance"
                    dr = .ExecuteReader
                    Dim vBill As bill
                    Dim aryBill As New ArrayList
                    While dr.Read
                        vBill = New bill(pbillbalance:=CDec(dr.Item("Balance")),
                                         pvendor:=New shippingagent(CInt(dr.Item("VendorID")), CStr(dr.Item("Vendorname")), CStr(dr.Item("Address")),
                                                                    CStr(dr.Item("City")), CStr(dr.Item("Email")), CStr(dr.Item("Phone")), "", "", CStr(dr.Item("Country"))))
                        aryBill.Add(vBill)
                    End While
                    dr.Close()
                    Return aryBill
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Records a vendor opening balance. The amount is taken from billbalance, not Billamount, and
    ''' the date from BillDate, so set those together with shippingagent and user first. Returns
    ''' True after the procedure runs, and False on an exception or when connect() fails.
    ''' </summary>
    Public Function VendorOpeningBalance() As Boolean
        Dim objCultureInfo As System.Globalization.CultureInfo = New CultureInfo("en-US", False)
        Dim objTextInfo As TextInfo = objCultureInfo.TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "VendorOpeningBalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pAmt", billbalance)
                    .Parameters.AddWithValue("pvendorid", shippingagent.shippingagentid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pDate", BillDate)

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
    ''' Calls selectAllunpaidbills without adding any vendor or currency parameter. Each row is
    ''' mapped with vendor id and name, charge, dates, tax, quantity, cost price and currency. The
    ''' same account columns feed both the Account argument and the account inside BillAccountItem.
    ''' </summary>
    Public Function selectAllUnpaidbills() As ArrayList
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllunpaidbills"
                    dr = .ExecuteReader
                    Dim bill__1 As bill
                    Dim arybill As New ArrayList

                    While dr.Read
                        bill__1 = New bill(CInt(dr.Item("billid")), CDec(dr.Item("billamount")), CDec(dr.Item("billtotalpaid")),
                                         CDec(dr.Item("billbalance")),
                                         New shippingagent(CInt(dr.Item("vendorid")), CStr(dr.Item("Vendorname")), "", "", "", "", "", "", ""),
                                         New charge(CInt(dr.Item("chargeid")), CStr(dr.Item("ChargeName")), CStr(dr.Item("ChargeType"))),
                                         Nothing, CStr(dr.Item("billinvoicenumber")), CDate(dr.Item("billdate")), CStr(dr.Item("billDescription")),
                                         CDate(dr.Item("billPayBydate")), CDec(dr.Item("billTaxPaid")),
                                         New account(CInt(dr.Item("BillAccountId")), CStr(dr.Item("AccountName")), CStr(dr.Item("AccountType"))), CInt(dr.Item("BillQty")), CDec(dr.Item("BillCostPrice")),
                                         New freightcurrency(CInt(dr.Item("CurrencyId")), CStr(dr.Item("CurrencyName")),
                                                             CDec(dr.Item("ExchangeRate")), CStr(dr.Item("CurrencySymbol"))),
                                         New accountItem(CInt(dr.Item("BillAccountItemId")), CStr(dr.Item("accountItemName")), CStr(dr.Item("AccountType")), 0,
                                                         New account(CInt(dr.Item("BillAccountId")), CStr(dr.Item("AccountName")), CStr(dr.Item("AccountType")), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ""))
                        arybill.Add(bill__1)
                    End While


                    dr.Close()
                    Return arybill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists unpaid bills for one vendor in one currency, with both filters taken from this
    ''' instance, so shippingagent and Currency must be set. Rows fill the vendor name (id 0),
    ''' charge, invoice number and date, description, pay-by date and tax paid. Currency, quantity
    ''' and accounts stay unset.
    ''' </summary>
    Public Function selectunpaidbills() As ArrayList
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidbills"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvendorid", shippingagent.shippingagentid)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    dr = .ExecuteReader
                    Dim bill__1 As bill
                    Dim arybill As New ArrayList

                    While dr.Read
                        bill__1 = New bill(CInt(dr.Item("billid")), CDec(dr.Item("billamount")), CDec(dr.Item("billtotalpaid")),
                                         CDec(dr.Item("billbalance")),
                                         New shippingagent(0, CStr(dr.Item("shippingagentname")), "", "", "", "", "", "", ""),
                                         New charge(CInt(dr.Item("chargeid")), CStr(dr.Item("chargename")), CStr(dr.Item("chargeType"))),
                                         Nothing, CStr(dr.Item("billinvoicenumber")), CDate(dr.Item("billdate")), CStr(dr.Item("billDescription")),
                                         CDate(dr.Item("billPayBydate")), CDec(dr.Item("billTaxPaid")))
                        arybill.Add(bill__1)
                    End While
                    dr.Close()
                    Return arybill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same procedure and vendor filter as selectunpaidbills, but takes the currency id
    ''' from curId instead of Currency. Pay-by date, tax paid and account are passed as Nothing,
    ''' which become Date.MinValue, 0 and Nothing. The currency carries only its symbol, with id 0
    ''' and rate 0.
    ''' </summary>
    Public Function selectpaidunpaidbills(ByVal curId As Integer) As ArrayList
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidbills"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvendorid", shippingagent.shippingagentid)
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    dr = .ExecuteReader
                    Dim bill__1 As bill
                    Dim arybill As New ArrayList

                    While dr.Read
                        bill__1 = New bill(CInt(dr.Item("billid")), CDec(dr.Item("billamount")), CDec(dr.Item("billtotalpaid")),
                                         CDec(dr.Item("billbalance")),
                                         New shippingagent(0, CStr(dr.Item("shippingagentname")), "", "", "", "", "", "", ""),
                                         New charge(CInt(dr.Item("chargeid")), CStr(dr.Item("chargename"))),
                                         Nothing, CStr(dr.Item("billinvoicenumber")), CDate(dr.Item("billdate")), CStr(dr.Item("BillDescription")),
                                         Nothing, Nothing, Nothing, CInt(dr.Item("BillQty")), CDec(dr.Item("BillCostPrice")),
                                         New freightcurrency(0, "", 0, CStr(dr.Item("CurrencySymbol"))))
                        arybill.Add(bill__1)
                    End While
                    dr.Close()
                    Return arybill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same call as selectpaidunpaidbills, but the only mapping in this class that passes all
    ''' eighteen constructor arguments. It fills vendor id and name, charge type, tax, Account, full
    ''' currency, BillAccountItem, and, last, the WithholdingTax column, the amount ApplyBillWHT
    ''' sends.
    ''' </summary>
    Public Function selectpaidunpaidbills1(ByVal curId As Integer) As ArrayList
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidbills"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvendorid", shippingagent.shippingagentid)
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    dr = .ExecuteReader
                    Dim bill__1 As bill
                    Dim arybill As New ArrayList

                    While dr.Read
                        bill__1 = New bill(CInt(dr.Item("billid")), CDec(dr.Item("billamount")), CDec(dr.Item("billtotalpaid")),
                                         CDec(dr.Item("billbalance")),
                                         New shippingagent(CInt(dr.Item("vendorid")), CStr(dr.Item("ShippingAgentname")), "", "", "", "", "", "", ""),
                                         New charge(CInt(dr.Item("chargeid")), CStr(dr.Item("ChargeName")), CStr(dr.Item("ChargeType"))),
                                         Nothing, CStr(dr.Item("billinvoicenumber")), CDate(dr.Item("billdate")), CStr(dr.Item("billDescription")),
                                         CDate(dr.Item("billPayBydate")), CDec(dr.Item("billTaxPaid")),
                                         New account(CInt(dr.Item("BillAccountId")), CStr(dr.Item("AccountName")), CStr(dr.Item("AccountType"))), CInt(dr.Item("BillQty")), CDec(dr.Item("BillCostPrice")),
                                         New freightcurrency(CInt(dr.Item("CurrencyId")), CStr(dr.Item("CurrencyName")),
                                                             CDec(dr.Item("ExchangeRate")), CStr(dr.Item("CurrencySymbol"))),
                                         New accountItem(CInt(dr.Item("BillAccountItemId")), CStr(dr.Item("accountItemName")), CStr(dr.Item("AccountType")), 0,
                                                         New account(CInt(dr.Item("BillAccountId")), CStr(dr.Item("AccountName")), "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ""),
                                         CDec(dr.Item("WithholdingTax")))
                        arybill.Add(bill__1)
                    End While
                    dr.Close()
                    Return arybill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns bills from selectbillList, with adate1 and adate2 sent unchanged as pdatefrom and
    ''' pdateto. Total paid is set to 0 instead of being read, and the vendor carries only its id
    ''' from the shippingagent column.
    ''' </summary>
    Public Function selectbillList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbillList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    Dim dr = .ExecuteReader
                    Dim aryBill As ArrayList
                    Dim objbill As bill
                    aryBill = New ArrayList
                    While dr.Read
                        objbill = New bill(CInt(dr.Item("billid")),
                                            CDec(dr.Item("billamount")),
                                            0,
                                            CDec(dr.Item("billbalance")),
                                            New shippingagent(CInt(dr.Item("shippingagent")), "", "", "", "", "", "", "", ""),
                                            Nothing,
                                            Nothing, "")
                        aryBill.Add(objbill)
                    End While
                    dr.Close()
                    Return aryBill
                End With
            End If

        Catch ex As Exception
            ' The title "Bill List" marks errors that come from this method.
            MsgBox(ex.Message, , "Bill List")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Display text for vendor lists: the vendor's name. Throws when no vendor is set.
    ''' </summary>
    Public ReadOnly Property combovendor As String
        Get
            Return _vendor.name
        End Get
    End Property
    Public Property Billdescription() As String
        Get
            Return _billdescription
        End Get
        Set(ByVal Value As String)
            _billdescription = Value
        End Set
    End Property
    Public Property Billid() As Integer
        Get
            Return _billid
        End Get
        Set(ByVal Value As Integer)
            _billid = Value
        End Set
    End Property
    Public Property BillCostPrice() As Decimal
        Get
            Return _costPrice
        End Get
        Set(ByVal Value As Decimal)
            _costPrice = Value
        End Set
    End Property
    Public Property BillQty() As Integer
        Get
            Return _qty
        End Get
        Set(ByVal Value As Integer)
            _qty = Value
        End Set
    End Property
    Public Property Billamount() As Decimal
        Get
            Return _billamount
        End Get
        Set(ByVal Value As Decimal)
            _billamount = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds the outstanding amount. VendorOpeningBalance sends it as the opening amount, and the
    ''' two balance list methods use it for per-vendor totals.
    ''' </summary>
    Public Property billbalance() As Decimal
        Get
            Return _billbalance
        End Get
        Set(ByVal Value As Decimal)
            _billbalance = Value
        End Set
    End Property
    ''' <summary>
    ''' For a charge named Fuel of type Expense this yields "Fuel  |  Expense", with two spaces on
    ''' each side of the bar. Throws when Billchargetype is Nothing.
    ''' </summary>
    Public ReadOnly Property BillCombo() As String
        Get
            Return Billchargetype.chargename & "  |  " & Billchargetype.type
        End Get
    End Property
    ''' <summary>
    ''' Sent as pTaxPaid by addbill, beside the tax table id.
    ''' </summary>
    Public Property TaxPaid() As Decimal
        Get
            Return _taxpaid
        End Get
        Set(ByVal Value As Decimal)
            _taxpaid = Value
        End Set
    End Property
    ''' <summary>
    ''' addbill reads chargeid and the account item from this, and the parameterless selectbillbyid
    ''' reads chargeid, so both need it set.
    ''' </summary>
    Public Property Billchargetype() As charge
        Get
            Return _billchargetype
        End Get
        Set(ByVal Value As charge)
            _billchargetype = Value
        End Set
    End Property
    ''' <summary>
    ''' Sent by addbill and editbill; Date.MinValue when left unset.
    ''' </summary>
    Public Property BillPayByDate() As Date
        Get
            Return _billPayByDate
        End Get
        Set(ByVal Value As Date)
            _billPayByDate = Value
        End Set
    End Property
    ''' <summary>
    ''' Declared without a type, so it is Object. The getter returns the Decimal boxed, and the
    ''' setter runs CDec, which turns Nothing into 0 and throws InvalidCastException for text that
    ''' is not a number.
    ''' </summary>
    Public Property BillTotalPaid()
        Get
            Return _billtotalpaid
        End Get
        Set(ByVal Value)
            _billtotalpaid = CDec(Value)
        End Set
    End Property
    ''' <summary>
    ''' Only userid is read, by ReverseWHT, ApplyBillWHT, addbill and VendorOpeningBalance; the list
    ''' methods leave it Nothing.
    ''' </summary>
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property
    Public Property BillInvoicenumber() As String
        Get
            Return _billInvoicenumber
        End Get
        Set(ByVal Value As String)
            _billInvoicenumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Sent by addbill, ApplyBillWHT, VendorOpeningBalance and editbill; left unset, it is
    ''' Date.MinValue.
    ''' </summary>
    Public Property BillDate() As Date
        Get
            Return _billDate
        End Get
        Set(ByVal Value As Date)
            _billDate = Value
        End Set
    End Property
    ''' <summary>
    ''' Write and filter methods read shippingagent.shippingagentid, so set it with a real id before
    ''' calling addbill, ApplyBillWHT, VendorOpeningBalance, selectunpaidbills or either
    ''' selectpaidunpaidbills method.
    ''' </summary>
    Public Property shippingagent() As shippingagent
        Get
            Return _vendor
        End Get
        Set(ByVal Value As shippingagent)
            _vendor = Value
        End Set
    End Property
    Public Property Account() As account
        Get
            Return _Account
        End Get
        Set(ByVal Value As account)
            _Account = Value
        End Set
    End Property
    ''' <summary>
    ''' addbill reads both freightcurrencyid and exchangerate; selectunpaidbills reads only the id.
    ''' </summary>
    Public Property Currency() As freightcurrency
        Get
            Return _Currency
        End Get
        Set(ByVal value As freightcurrency)
            _Currency = value
        End Set
    End Property
    ''' <summary>
    ''' Overload keyed by vendor text, project id and invoice date, calling selectvendorbill. Each
    ''' row gives only id, amount, balance and the vendor id from the shippingagent column, with
    ''' total paid set to 0.
    ''' </summary>
    Public Function selectbillbyid(ByVal myvendor As String, ByVal omid As Integer, ByVal invDate As Date) As ArrayList
        Dim rs As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectvendorbill"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("pvendor", myvendor)
                        .AddWithValue("pprojectid", omid)
                        .AddWithValue("pInvoiceDate", invDate)
                    End With
                    Dim objbill As bill
                    Dim arybill As New ArrayList
                    rs = .ExecuteReader
                    While rs.Read
                        objbill = New bill(CInt(rs.Item("billid")), CDec(rs.Item("billamount")), 0, CDec(rs.Item("billbalance")), New shippingagent(CInt(rs.Item("shippingagent")), "", "", "", "", "", "", "", ""))
                        arybill.Add(objbill)
                    End While
                    rs.Close()
                    Return arybill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Parameterless overload that calls selectPettyCashBill with Billchargetype.chargeid as
    ''' pexpenseid, so Billchargetype must be set. Rows carry the vendor and charge names (both with
    ''' id 0), the amounts and the bill date, with the invoice number left empty.
    ''' </summary>
    Public Function selectbillbyid() As ArrayList
        Dim rs As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectPettyCashBill"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("pexpenseid", Billchargetype.chargeid)
                    End With
                    Dim objbill As bill
                    Dim arybill As New ArrayList
                    rs = .ExecuteReader
                    While rs.Read
                        objbill = New bill(CInt(rs.Item("billid")), CDec(rs.Item("billamount")), CDec(rs.Item("billtotalpaid")), CDec(rs.Item("billbalance")), New shippingagent(0, CStr(rs.Item("vendorname")), "", "", "", "", "", "", ""), New charge(0, CStr(rs.Item("chargename"))), Nothing, "", CDate(rs.Item("billdate")))
                        arybill.Add(objbill)
                    End While
                    rs.Close()
                    Return arybill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the bill whose id is in Billid. Returns 1 after the procedure runs and 0 on an
    ''' exception. When connect() returns False, the function ends without a Return and yields the
    ''' Integer default 0, so callers see 0 for both kinds of failure.
    ''' </summary>
    Public Function deletebill() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletebill"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbillid", Billid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Each row becomes a bill that carries only a vendor built from vendorname with id 0; every
    ''' other field is a constructor default.
    ''' </summary>
    Public Function selectvendors4payment() As ArrayList
        Dim rs As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendors4payment"
                    rs = .ExecuteReader
                    Dim objbill As bill
                    Dim aryunpaidbill As ArrayList
                    aryunpaidbill = New ArrayList

                    While rs.Read
                        objbill = New bill(pvendor:=New shippingagent(0, CStr(rs.Item("vendorname")), "", "", "", "", "", "", ""))
                        aryunpaidbill.Add(objbill)
                    End While
                    rs.Close()
                    Return aryunpaidbill
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends Billid, invoice number, bill date and pay-by date to editbill, then reads back the
    ''' returned rows. Amount, charge and vendor are not sent.
    ''' </summary>
    Public Function editbill() As ArrayList
        Dim rs As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editbill"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbillid", Billid)
                    .Parameters.AddWithValue("pInvoicenumber", BillInvoicenumber)
                    .Parameters.AddWithValue("pbillDate", BillDate)
                    .Parameters.AddWithValue("pBillPayByDate", BillPayByDate)
                    rs = .ExecuteReader
                    Dim billedit As bill
                    Dim aryEditbill As New ArrayList
                    While rs.Read
                        ' The named pCurrency and pBillAccountItem arguments skip description,
                        ' pay-by date, tax, account, quantity and cost price, which keep their
                        ' defaults.
                        billedit = New bill(CInt(rs.Item("billid")), CDec(rs.Item("billamount")), CDec(rs.Item("billtotalpaid")), CDec(rs.Item("billbalance")), New shippingagent(0, CStr(rs.Item("ShippingAgentname")), "", "", "", "", "", "", ""), New charge(CInt(rs.Item("chargeid")), CStr(rs.Item("chargename"))), Nothing, CStr(rs.Item("billinvoicenumber")), CDate(rs.Item("billdate")),
                                            pCurrency:=New freightcurrency(CInt(rs.Item("CurrencyId")), CStr(rs.Item("CurrencyName")), CDec(rs.Item("ExchangeRate")), CStr(rs.Item("CurrencySymbol"))),
                                            pBillAccountItem:=New accountItem(CInt(rs.Item("BillAccountItemId")), CStr(rs.Item("accountItemName")), CStr(rs.Item("AccountType")), 0,
                                                                              New account(CInt(rs.Item("BillAccountId")), CStr(rs.Item("AccountName")), CStr(rs.Item("AccountType")), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ""))
                        aryEditbill.Add(billedit)
                    End While
                    rs.Close()
                    Return aryEditbill
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls billanalysis for an agent id and a house id after registering five Decimal output
    ''' parameters, and runs it with ExecuteNonQuery. The function returns Nothing on every path, so
    ''' the output values stay only in _cm.Parameters after the call.
    ''' </summary>
    Public Function billAnalysis(ByVal agentid As Integer, ByVal hseid As Integer) As bill
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "billanalysis"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pagentid", agentid)
                    .Parameters.AddWithValue("phouseid", hseid)
                    ' Each output parameter gets a type and a Direction but no value; the
                    ' procedure supplies it.
                    .Parameters.Add("billtotalamountpaid", MySqlDbType.Decimal)
                    .Parameters("billtotalamountpaid").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    .Parameters("totaldisbursements").Direction = ParameterDirection.Output
                    .Parameters.Add("?agentprofit", MySqlDbType.Decimal)
                    .Parameters("?agentprofit").Direction = ParameterDirection.Output
                    .Parameters.Add("totalchargebilltotalpaid", MySqlDbType.Decimal)
                    .Parameters("totalchargebilltotalpaid").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursementTax", MySqlDbType.Decimal)
                    .Parameters("totaldisbursementTax").Direction = ParameterDirection.Output
                    Dim ary As New ArrayList
                    .ExecuteNonQuery()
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
