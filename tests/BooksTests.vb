' The books: currencies, the chart, bills and their payment, expenses, cheques, petty cash, banking, assets, the
' ledger and the financial reports, driven through their screens; each rule test keeps to its own currency and
' period so that the totals it reads are its own.
Imports MySql.Data.MySqlClient
''' <summary>
''' Each test builds its own currency and chart (Books). Rule tests that read totals use dates in
''' far-off years taken from the clock, so no other test's entries fall in their period.
''' </summary>
Public Class BooksTests

    Private Shared Function Unique(prefix As String) As String
        ' Same scheme as the other test classes: the last seven digits of the millisecond clock,
        ' zero-padded, so names repeat only after 10,000,000 ms.
        Return prefix & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString("D7")
    End Function

    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        ' On failure, the message lists the display text of every item offered, joined by " | ",
        ' to show what the combo did hold.
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
    End Sub

    ' Picks the item that pick tells (where the text alone is not enough: lists of every currency's accounts).
    Private Shared Sub PickItem(f As Form, combo As String, pick As Func(Of Object, Boolean))
        ' Used where several items share a text; the predicate looks at the item object itself.
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' First throws when nothing matches. IndexOf turns the match back into an index, and
        ' setting it raises SelectedIndexChanged but not SelectionChangeCommitted.
        c.SelectedIndex = c.Items.IndexOf(c.Items.Cast(Of Object).First(pick))
    End Sub

    Private Shared Sub Quietly(action As Action)
        ' Answering gives the messages the action showed as "caption: text"; any message at all
        ' fails the test.
        Assert.Empty(Answering(action))
    End Sub

    ' What a click or a pick by mouse raises on a control (e.g. OnClick, OnSelectionChangeCommitted).
    Private Shared Sub Raise(c As Control, onEvent As String)
        ' The method must be the non-public instance overload taking exactly one EventArgs. A
        ' wrong name gives Nothing and Invoke then fails. Invoking it raises the event to the
        ' screen's handlers.
        c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
        ' DoEvents lets any messages the handlers posted run before the test goes on.
        Application.DoEvents()
    End Sub

    ' As after logging in as the seeded admin.
    Private Shared Sub Login()
        TestDatabase.Use()
        ' myuserid is a shared field of the ModMain module, so every screen opened afterwards sees
        ' user 1.
        GetType(FreightUI.UIManageCurrency).Assembly.GetType("FreightUI.ModMain").GetField("myuserid").SetValue(Nothing, 1)
    End Sub

    <Fact>
    Public Sub Currency_SavesACurrencySetsItAsDefaultAndCloses()
        Login()
        Dim symbol As String = Unique("C")
        Using f As New FreightUI.UIManageCurrency
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            ' The name carries the symbol, so each run's currency name differs too.
            Ctl(Of Control)(f, "txtCurrencyName").Text = "CEDI " & symbol
            Ctl(Of Control)(f, "txtExchangeRate").Text = "1"
            Ctl(Of Control)(f, "txtSymbol").Text = symbol
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The third column of the list holds the symbol.
            Assert.Contains(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem), Function(i) i.SubItems(2).Text = symbol)
            ' The currency combo is clicked first, as a user opening it would.
            Raise(Ctl(Of ComboBox)(f, "cboCurrency"), "OnClick")
            PickItem(f, "cboCurrency", symbol)
            ' PickItem only sets the index, so the committed pick is raised here for the handlers
            ' bound to it.
            Raise(Ctl(Of ComboBox)(f, "cboCurrency"), "OnSelectionChangeCommitted")
            Quietly(Sub() Click(f, "btnOK"))
            Assert.Equal("Currency set", Ctl(Of Label)(f, "lblMessage").Text)
            ' The currency that selectcurrency returns (the default one) must now be this one; its
            ' currencyname holds the symbol.
            Assert.Equal(symbol, New currency().selectcurrency().currencyname)
            Quietly(Sub() Click(f, "btnExit"))
            ' Exit hides the form; the Using block disposes it afterwards.
            Assert.False(f.Visible)
        End Using
    End Sub

    ' The first column of the first row that sql gives, with @p0, @p1 ... as values.
    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        ' A new connection for each call; nothing is kept open between statements.
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' A currency of its own, set as the default one, with a chart kept in it (made as the Accounts screen makes
    ' accounts), a bank under its checking account, a vendor and an expense charge.
    Private Class Books
        ''' <summary>
        ''' Sym and Cur scope all of the chart; Cur is the id TestData.Currency gives for the
        ''' symbol.
        ''' </summary>
        Public Sym As String = Unique("K"), Cur As Integer = TestData.Currency(Sym)
        Public Vendor As String = Unique("VENDOR "), VendorId As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", Vendor)
        ''' <summary>
        ''' BankId and Bank2Id are set in New, because they need the Current Assets account and its
        ''' Checking Account item, which only exist after the accounts are added.
        ''' </summary>
        Public Bank As String = Unique("ECOBANK "), BankId As Integer, Bank2 As String = Unique("STANBIC "), Bank2Id As Integer
        ''' <summary>
        ''' ChargeId is also set in New, once the Office Expenses account exists.
        ''' </summary>
        Public Charge As String = Unique("Rent "), ChargeId As Integer
        ''' <summary>
        ''' A staff member with a unique last name; the recipient combos are picked by it.
        ''' </summary>
        Public Staff As String = Unique("MENSAH"), StaffId As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES ('KWAME', @p0)", Staff)

        Public Sub New()
            ' Name, type and category of each account in this currency. The depreciation accounts
            ' serve the assets test. Items such as Cash, Checking Account, Savings Account and
            ' Petty Cash are looked up later though not listed here, so they are expected to come
            ' from addaccount making Current Assets.
            For Each a In {({"Current Assets", "Assets", 1}), ({"Accounts Payable", "Liability", 3}), ({"Office Expenses", "Expense", 6}),
                           ({"Sales", "Income", 5}), ({"Capital", "Equity", 4}), ({"Motor Vehicles", "Assets", 2}), ({"Accumulated Depreciation", "Assets", 2}),
                           ({"Depreciation Expense", "Expense", 6})}
                ' The entry is passed reversed to match addaccount: category, type, '', name, then
                ' the currency.
                Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), Cur)
            Next
            ' Both banks sit under the same Checking Account item, so a payment names its bank and
            ' the tests read each bank's own balance.
            BankId = TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) VALUES (@p0, @p1, @p2, @p3)", Bank, Account("Current Assets"), Item("Checking Account"), Cur)
            Bank2Id = TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) VALUES (@p0, @p1, @p2, @p3)", Bank2, Account("Current Assets"), Item("Checking Account"), Cur)
            Scalar("CALL editcurrency(@p0, @p1)", Cur, Sym)
            ' The charge posts to Office Expenses in this currency; bills and expenses entered for
            ' it move Net of Office Expenses.
            ChargeId = TestData.Insert("INSERT INTO charges (chargename, freightcurrencyid, accountID, accountItemID) VALUES (@p0, @p1, @p2, @p3)", Charge, Cur, Account("Office Expenses"), Item("Office Expenses"))
        End Sub

        Public Function Account(name As String) As Integer
            ' An account is found by name within this currency only; CInt gives 0 when there is
            ' none.
            Return CInt(Scalar("SELECT accountid FROM accounts WHERE accountName = @p0 AND CurrencyID = @p1", name, Cur))
        End Function

        Public Function Item(name As String) As Integer
            ' The join to accounts keeps the item to this chart's currency, since every Books
            ' makes items of the same names.
            Return CInt(Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE ai.accountItemName = @p0 AND a.CurrencyID = @p1", name, Cur))
        End Function

        ' What the books hold for an account item of this chart: debits less credits, and the balance kept on it.
        Public Function Net(itemName As String) As Decimal
            ' Read from the transaction lines. A payable credited 1000 and 250.50 reads -1250.5.
            Return CDec(Scalar("SELECT IFNULL(SUM(Dr - Cr), 0) FROM vwtransactionlines WHERE accountItemId = @p0", Item(itemName)))
        End Function

        Public Function Balance(itemName As String) As Decimal
            ' Read from the running balance stored on the item, so tests can check that it agrees
            ' with what Net sums.
            Return CDec(Scalar("SELECT accountItemBalance FROM accountitems WHERE accountItemId = @p0", Item(itemName)))
        End Function

        Public Function BankBalance(Optional id As Integer = 0) As Decimal
            ' An id of 0 (the default) means the first bank, BankId.
            Return CDec(Scalar("SELECT AccountBalance FROM banks WHERE bankid = @p0", If(id = 0, BankId, id)))
        End Function
    End Class

    ' Enters a bill for the charge of books on AddBill as a user does, and gives the bills the screen lists.
    Private Shared Function EnterBill(b As Books, invoice As String, amount As String) As List(Of bill)
        Using f As New FreightUI.AddBill
            Quietly(Sub() f.Show())
            ' The currency is picked before btnAdd starts the new bill.
            PickItem(f, "cboCurrency", b.Sym)
            Click(f, "btnAdd")
            PickItem(f, "cboAccountsPayable", "Liability : Accounts Payable")
            PickItem(f, "cboVendor", b.Vendor)
            ' The vendor pick is committed through its event, which PickItem alone does not raise.
            Raise(Ctl(Of ComboBox)(f, "cboVendor"), "OnSelectionChangeCommitted")
            PickItem(f, "cboChargeDescription", b.Charge)
            Ctl(Of Control)(f, "txtInvoiceNumber").Text = invoice
            Ctl(Of Control)(f, "txtAmount").Text = amount
            ' Saving shows no message, and the label reports success.
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The ObjectListView's objects and the items it draws must agree in number.
            Assert.Equal(Rows(Of bill)(f, "lvBills").Count, Ctl(Of ListView)(f, "lvBills").Items.Count)
            ' The bills listed for this vendor and currency once the bill is saved.
            Return Rows(Of bill)(f, "lvBills")
        End Using
    End Function

    <Fact>
    Public Sub EnterBills_SavesTwoBillsListsThemAndPostsThemToThePayable()
        Login()
        Dim b As New Books
        EnterBill(b, Unique("INV"), "1000")
        ' Two bills in one chart; the second call's list holds both.
        Dim listed As List(Of bill) = EnterBill(b, Unique("INV"), "250.50")
        ' The list holds exactly these two, in order, since the vendor and currency are this
        ' test's own.
        Assert.Equal({1000D, 250.5D}, listed.Select(Function(x) x.Billamount))
        ' 1000 + 250.50 = 1250.50 is debited to expenses and credited to the payable.
        Assert.Equal(1250.5D, b.Net("Office Expenses"))
        Assert.Equal(-1250.5D, b.Net("Accounts Payable"))
        ' The payable's stored balance matches the -1250.5 the lines sum to.
        Assert.Equal(-1250.5D, b.Balance("Accounts Payable"))
    End Sub

    ' Waits for what a screen does in the background (its Async handlers) to come to pass.
    Private Shared Sub Until(condition As Func(Of Boolean))
        ' Polls for up to 10 seconds, pumping messages every 20 ms. On timeout it returns without
        ' failing, so the caller asserts the condition itself afterwards.
        Dim ends As DateTime = DateTime.Now.AddSeconds(10)
        While Not condition() AndAlso DateTime.Now < ends
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ' A part of the form that is no control (its report datasets, its tool strip buttons).
    Private Shared Function Part(Of T)(f As Form, name As String) As T
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.IgnoreCase
        ' The name is looked up as a property first, then as a field, ignoring case, public or
        ' not.
        Dim prop As Reflection.PropertyInfo = f.GetType().GetProperty(name, flags)
        ' If there is neither a property nor a field of that name, GetField gives Nothing and
        ' GetValue fails.
        Return CType(If(prop IsNot Nothing, prop.GetValue(f), f.GetType().GetField(name, flags).GetValue(f)), T)
    End Function

    Private Shared Function DataOf(f As Form, name As String) As DataSet
        Return Part(Of DataSet)(f, name)
    End Function

    ' The objects an ObjectListView of the form shows.
    Private Shared Function Rows(Of T)(f As Form, list As String) As List(Of T)
        Dim lv As Object = Ctl(Of Control)(f, list)
        ' Objects is read late-bound, so this works on any ObjectListView of the form.
        Return CType(lv.Objects, IEnumerable).Cast(Of T)().ToList()
    End Function

    ' Clicks the row of an ObjectListView that holds the object matching pick.
    Private Shared Sub ClickRow(f As Form, list As String, pick As Func(Of Object, Boolean))
        Dim lv As Object = Ctl(Of Control)(f, list)
        ' First throws when no object matches pick. Setting SelectedObject alone does not raise
        ' Click.
        lv.SelectedObject = CType(lv.Objects, IEnumerable).Cast(Of Object)().First(pick)
        ' OnClick is raised as a mouse click would, then Settling runs before the form is read.
        Raise(CType(lv, Control), "OnClick")
        Settling()
    End Sub

    <Fact>
    Public Sub PayBills_PaysABillInPartByChequeFromTheBank()
        Login()
        Dim b As New Books
        Dim invoice As String = Unique("INV")
        ' An 800 bill entered through its screen is the one to be paid.
        EnterBill(b, invoice, "800")
        Using f As New FreightUI.UIPayBills
            Quietly(Sub() f.Show())
            PickItem(f, "cboCurrency", b.Sym)
            PickItem(f, "cboVendor", b.Vendor)
            ' The bill row is clicked before the payment fields are filled, so the screen knows
            ' which bill is paid.
            ClickRow(f, "lvBills", Function(o) CType(o, bill).BillInvoicenumber = invoice)
            PickItem(f, "cboCashTransfer", "Assets : Current Assets : Checking Account")
            ' Both banks share the Checking Account item, so the bank is picked as well.
            PickItem(f, "cboCashBank", b.Bank)
            Ctl(Of Control)(f, "txtChequeNumber").Text = "100234"
            Ctl(Of Control)(f, "txtAmountPaid").Text = "300"
            Quietly(Sub() Click(f, "btnAdd"))
            ' Single: this vendor in this currency has only the one bill.
            Dim left As bill = Rows(Of bill)(f, "lvBills").Single()
            ' A part payment: 300 paid leaves 800 - 300 = 500.
            Assert.Equal({300D, 500D}, {left.BillTotalPaid, left.billbalance})
        End Using
        ' The bank had no deposit before, so the cheque takes it to -300.
        Assert.Equal(-300D, b.BankBalance())
        Assert.Equal(-300D, b.Net("Checking Account"))
        ' The payable goes from -800 to -800 + 300 = -500.
        Assert.Equal(-500D, b.Net("Accounts Payable"))
    End Sub

    ' Two cheques of one bill payment: the one edited changes, the other keeps its number.
    <Fact>
    Public Sub PayBillCheque_EditChangesThatChequeOnly()
        TestDatabase.Use()
        Dim n As String = Unique("Q")
        ' One above the highest payment id, so no other cheque shares this payment.
        Dim payment As Integer = CInt(Scalar("SELECT IFNULL(MAX(billpaymentid), 0) + 1 FROM chequenumbers"))
        Dim first As Integer = TestData.Insert("INSERT INTO chequenumbers (Number, Bank, billpaymentid) VALUES (@p0, 'GCB', @p1)", n & "1", payment)
        Dim other As Integer = TestData.Insert("INSERT INTO chequenumbers (Number, Bank, billpaymentid) VALUES (@p0, 'GCB', @p1)", n & "2", payment)
        ' Edits the first cheque, giving it number n & "9" for the same payment.
        Dim cheque As New chequenumberpaybill(first, n & "9", "GCB", New OceanMaster, payment, 50D)
        Assert.Empty(Answering(Sub() Assert.True(cheque.editchequenumber())))
        ' Only the first cheque's number changes; the other keeps n & "2".
        Assert.Equal({n & "9", n & "2"}, {Scalar("SELECT Number FROM chequenumbers WHERE chequenumberid = @p0", first), Scalar("SELECT Number FROM chequenumbers WHERE chequenumberid = @p0", other)})
    End Sub

    <Fact>
    Public Sub Expenses_RecordsAnExpensePaidFromTheBankAndListsIt()
        Login()
        Dim b As New Books
        Using f As New FreightUI.UICompanyExpenses
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            PickItem(f, "cboExpDescription", b.Charge)
            PickItem(f, "cboRecipient", b.Staff)
            Ctl(Of Control)(f, "txtAmount").Text = "120"
            PickItem(f, "cboCashTransfer", "Assets : Current Assets : Checking Account")
            ' Paid from the second bank, to show that the bank picked, not the first under the
            ' item, is charged.
            PickItem(f, "cboCashBank", b.Bank2)
            Ctl(Of Control)(f, "txtChequeNo").Text = "200111"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The first column shows the charge in capitals; the second shows the amount.
            Assert.Contains(Ctl(Of ListView)(f, "lvResults1").Items.Cast(Of ListViewItem), Function(i) i.Text.StartsWith(b.Charge.ToUpper) AndAlso CDec(i.SubItems(1).Text) = 120D)
            Quietly(Sub() Click(f, "btnExit"))
        End Using
        ' The first bank stays at 0 and the second drops by 120.
        Assert.Equal({0D, -120D}, {b.BankBalance(), b.BankBalance(b.Bank2Id)})
        Assert.Equal(120D, b.Net("Office Expenses"))
    End Sub

    ' A bank kept under the Current Assets account's Savings Account item: cash put into it on Bank/Cash Balance &
    ' Transactions raises it, and General / Transport Expenses paid from it lower it.
    <Fact>
    Public Sub Expenses_PaysFromASavingsBankThatACashTransferFilled()
        Login()
        Dim b As New Books
        Dim savings As String = Unique("FIDELITY ")
        ' A third bank, kept under the Savings Account item instead of Checking Account.
        Dim savingsId As Integer = TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) VALUES (@p0, @p1, @p2, @p3)", savings, b.Account("Current Assets"), b.Item("Savings Account"), b.Cur)
        Using f As New FreightUI.addBankDeposit
            Quietly(Sub() f.Show())
            ' 500 cash put into the savings bank through a debit entry.
            BankEntry(f, savings, True, "Assets : Current Assets : Cash", "", "500")
        End Using
        Using f As New FreightUI.UICompanyExpenses
            Quietly(Sub() f.Show())
            ' Two expenses of 120 and 30 paid from the savings bank, each with its own cheque
            ' number.
            For Each amount As String In {"120", "30"}
                Click(f, "btnAdd")
                PickItem(f, "cboExpDescription", b.Charge)
                PickItem(f, "cboRecipient", b.Staff)
                Ctl(Of Control)(f, "txtAmount").Text = amount
                PickItem(f, "cboCashTransfer", "Assets : Current Assets : Savings Account")
                PickItem(f, "cboCashBank", savings)
                Ctl(Of Control)(f, "txtChequeNo").Text = Unique("5")
                Quietly(Sub() Click(f, "btnAdd"))
                Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Next
        End Using
        ' 500 - 120 - 30 = 350 left in the savings bank.
        Assert.Equal(350D, b.BankBalance(savingsId))
    End Sub

    <Fact>
    Public Sub ContainerYardExpenses_PaysOutOfCashInHandAndChargesTheBankPicked()
        Login()
        Dim b As New Books
        ' A cash sale of 600 in this currency gives cash in hand to pay from.
        Scalar("CALL Addtransaction(600, NOW(), 'CASH SALE', @p0, @p1, '', '', @p2, @p3, '', '', 1, @p4, 1)", b.Account("Current Assets"), b.Item("Cash"), b.Account("Sales"), b.Item("Sales"), b.Cur)
        ' The screen offers the expense charges kept in currency 1 only.
        Dim charge As String = Unique("Lift On ")
        ' The charge is kept in currency 1 but posts to this chart's Office Expenses item.
        TestData.Insert("INSERT INTO charges (chargename, freightcurrencyid, accountID, accountItemID) VALUES (@p0, 1, @p1, @p2)", charge, b.Account("Office Expenses"), b.Item("Office Expenses"))
        Using f As New FreightUI.UITransportCompanyExpenses
            Quietly(Sub() f.Show())
            ' The first pass pays 20 out of cash; the second pays 70 from the second bank.
            For Each source As String In {"Cash", "Checking Account"}
                Click(f, "btnAdd")
                PickItem(f, "cboExpDescription", charge)
                PickItem(f, "cboRecipient", b.Staff)
                Ctl(Of Control)(f, "txtAmount").Text = If(source = "Cash", "20", "70")
                PickItem(f, "cboCashTransfer", "Assets : Current Assets : " & source)
                ' A cash payment names no bank.
                If source <> "Cash" Then PickItem(f, "cboCashBank", b.Bank2)
                Quietly(Sub() Click(f, "btnAdd"))
                Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Next
        End Using
        ' Cash goes to 600 - 20 = 580. The first bank stays at 0, and the second, the one picked,
        ' drops to -70.
        Assert.Equal({580D, 0D, -70D}, {b.Balance("Cash"), b.BankBalance(), b.BankBalance(b.Bank2Id)})
    End Sub

    <Fact>
    Public Sub ChequePayments_PaysAnExpenseByChequeShownInOutGoingCheques()
        Login()
        Dim b As New Books
        Dim cheque As String = Unique("3")
        Using f As New FreightUI.UIExpenseChequePayments
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            PickItem(f, "cboExpDescription", b.Charge)
            PickItem(f, "cboRecipient", b.Staff)
            Ctl(Of Control)(f, "txtAmount").Text = "75"
            PickItem(f, "cboCashTransfer", "Assets : Current Assets : Checking Account")
            Ctl(Of Control)(f, "txtChequeNo").Text = cheque
            ' Saving asks one confirmation, answered Yes.
            Assert.Equal({"Confirm Amount: Is the Amount, Cheque No and Bank correct?"}, Answering(Sub() Click(f, "btnAdd"), yes:=True))
            ' The payment is listed with its amount and cheque number.
            Assert.Contains(Rows(Of companyexpenses)(f, "lvAccountsCur"), Function(x) x.expenseamount = 75D AndAlso x.cheque.Number = cheque)
            ' Edited to 80, the payment of 75 is replaced, not kept beside the new one.
            ClickRow(f, "lvAccountsCur", Function(x) CType(x, companyexpenses).cheque.Number = cheque)
            ' With the row clicked, btnAdd opens that payment for editing.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtAmount").Text = "80"
            ' The recipient is picked again before saving the edit.
            PickItem(f, "cboRecipient", b.Staff)
            ' Saving the edit asks nothing.
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal({80D}, Rows(Of companyexpenses)(f, "lvAccountsCur").Where(Function(x) x.cheque.Number = cheque).Select(Function(x) x.expenseamount))
        End Using
        ' The bank shows -80, not -155, so the first 75 was taken back.
        Assert.Equal(-80D, b.BankBalance())
        Using f As New FreightUI.UIOutGoingCheques
            Quietly(Sub() f.Show())
            ' The list fills in the background, so the test waits for the cheque to appear.
            Quietly(Sub() Click(f, "btnRefresh"))
            Until(Function() Rows(Of chequenumber)(f, "lvCheques").Any(Function(c) c.Number = cheque))
            ' Asserted again because Until does not fail when it runs out of time.
            Assert.Contains(Rows(Of chequenumber)(f, "lvCheques"), Function(c) c.Number = cheque)
        End Using
    End Sub

    <Fact>
    Public Sub PettyCash_TopsUpPettyCashPaysOutOfItAndShowsItInThePettyCashBook()
        Login()
        Dim b As New Books
        Using f As New FreightUI.frmotherexpenses
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtAmount").Text = "500"
            ' With an amount typed, picking the source account asks for confirmation. A Yes tops
            ' up petty cash by 500 from Capital.
            Assert.Equal({"Confirm Amount: Is the amount correct?"}, Answering(Sub() PickItem(f, "cboCashTransfer", "Equity : Capital : Capital"), yes:=True))
            PickItem(f, "cboPettyCashAccounts", "Assets : Current Assets : Petty Cash")
            ' The petty cash balance shows the 500 just put in.
            Assert.Equal(500D, CDec(Ctl(Of Label)(f, "lblCurrentBalance").Text))
            PickItem(f, "cboExpDescription", b.Charge)
            PickItem(f, "cboRecipient", b.Staff)
            Ctl(Of Control)(f, "txtAmount").Text = "40"
            ' A payment of 40 out of petty cash for the charge, to the staff member.
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Contains(Rows(Of pettycashtransaction)(f, "lvAccountsCur"), Function(x) x.expenseamount = 40D)
        End Using
        ' Petty cash goes to 500 - 40 = 460, expenses take 40, and Capital is credited 500.
        Assert.Equal({460D, 40D, -500D}, {b.Net("Petty Cash"), b.Net("Office Expenses"), b.Net("Capital")})
        Using f As New FreightUI.UIPettyCashBook
            Quietly(Sub() f.Show())
            PickItem(f, "cboCurrency", b.Sym)
            PickItem(f, "cboPettyCashAccounts", "Assets : Current Assets : Petty Cash")
            Quietly(Sub() Click(f, "btnRefresh"))
            Dim ds As DataSet = DataOf(f, "dsOtherExpenses")
            ' The float of 500 is the first row of the cash float table.
            Assert.Equal(500D, CDec(ds.Tables("dtCashFloat").Rows(0)("cashfloat")))
            Assert.Contains(ds.Tables("dtPettyCashBook").Rows.Cast(Of DataRow), Function(r) CDec(r("expenseamount")) = 40D)
        End Using
        ' A house BL that is not found, then a call number typed on past the port call it matched: the expense is paid for
        ' no customer or shipment, not for those of the port call that matched on the way.
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("CLIENT "))
        ' A shipment whose house row belongs to the client, with a port call matched by callNo.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (CURDATE(), @p0)", Unique("MSCU"))
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading, clientid) VALUES (@p0, @p1, @p2)", master, Unique("HBL"), client)
        Dim callNo As String = Unique("PC")
        TestData.Insert("INSERT INTO portcalls (NorrarixID, PortCallNumber) VALUES (@p0, @p1)", house, callNo)
        Using f As New FreightUI.frmotherexpenses
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            PickItem(f, "cboPettyCashAccounts", "Assets : Current Assets : Petty Cash")
            PickItem(f, "cboExpDescription", b.Charge)
            PickItem(f, "cboRecipient", b.Staff)
            Ctl(Of Control)(f, "txtAmount").Text = "25"
            Ctl(Of CheckBox)(f, "chkbxBillable").Checked = True
            ' A unique house BL that no shipment has.
            Ctl(Of Control)(f, "txtHouseBL").Text = Unique("NOHBL")
            ' The full call number matches the port call first.
            Ctl(Of Control)(f, "txtCallNumberVessel").Text = callNo
            ' The "9" typed on makes the number match nothing.
            Ctl(Of Control)(f, "txtCallNumberVessel").Text = callNo & "9"
            Ctl(Of RadioButton)(f, "rbAgent").Checked = True
            Quietly(Sub() Click(f, "btnAdd"))
            Dim paid As pettycashtransaction = Rows(Of pettycashtransaction)(f, "lvAccountsCur").Single(Function(x) x.expenseamount = 25D)
            ' The payment carries no customer and no shipment: both ids are 0.
            Assert.Equal({0, 0}, {paid.customer.clientid, paid.myoceanmaster.oceanmasterid})
        End Using
    End Sub

    ' A container deposit charge picked by mouse (the index changes and the pick is committed) opens the deposit dialog
    ' once on each expense screen that offers it (some show one shared dialog, so each showing is counted).
    <Fact>
    Public Sub Expenses_AContainerDepositChargeOpensTheDepositDialogOncePerPick()
        Login()
        Dim b As New Books
        Dim charge As String = Unique("Container Deposit ")
        ' The charge is added in this currency and in currency 1, because some screens offer only
        ' currency 1's charges.
        For Each cur In {b.Cur, 1}
            TestData.Insert("INSERT INTO charges (chargename, freightcurrencyid, accountID, accountItemID) VALUES (@p0, @p1, @p2, @p3)", charge, cur, b.Account("Office Expenses"), b.Item("Office Expenses"))
        Next
        ' The seven expense screens that can offer the charge.
        For Each make As Func(Of Form) In New Func(Of Form)() {Function() New FreightUI.frmotherexpenses, Function() New FreightUI.frmotherexpensesMulti, Function() New FreightUI.UIExpenseChequePayments, Function() New FreightUI.UIExpenseChequePaymentsMultiExpenses, Function() New FreightUI.UICompanyExpenses, Function() New FreightUI.UITransportCompanyExpenses, Function() New FreightUI.frmMasterExpenses}
            Using f As Form = make()
                ' Messages while loading are allowed here; only the dialog count matters.
                Answering(Sub() f.Show())
                Dim dialogs As Integer = 0
                ' A Windows Forms timer ticks on the UI thread, including while a modal dialog
                ' pumps messages. On each tick it counts the deposit dialogs that are visible and
                ' closes them.
                Dim t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       For Each d As Form In Application.OpenForms.OfType(Of FreightUI.UICompanyDeposit).ToList()
                                           If d.Visible Then dialogs += 1
                                           d.Close()
                                       Next
                                   End Sub
                t.Start()
                ' frmMasterExpenses names its charge combo differently from the others.
                Dim combo As String = If(TypeOf f Is FreightUI.frmMasterExpenses, "cboChargeDescription", "cboExpDescription")
                Answering(Sub()
                              PickItem(f, combo, charge)
                              ' The commit is raised after the index change, so a screen handling
                              ' both events would open the dialog twice.
                              Raise(Ctl(Of ComboBox)(f, combo), "OnSelectionChangeCommitted")
                          End Sub)
                ' The timer is disposed before the next screen, so it does not count that screen's
                ' dialogs.
                t.Dispose()
                ' The failure message names the screen and the count.
                Assert.True(dialogs = 1, f.Name & " opened the deposit dialog " & dialogs & " times")
            End Using
        Next
    End Sub

    ' On Bank/Cash Balance & Transactions: picks the bank in the list, debit (into it) or credit (out of it), the account on
    ' the other side and, where that is a bank account, which bank; then updates with the amount.
    Private Shared Sub BankEntry(f As Form, bank As String, debit As Boolean, other As String, otherBank As String, amount As String)
        ' The bank is clicked before the direction is set and again after, leaving the screen as a
        ' click with that direction in force leaves it.
        ClickRow(f, "lvBankList", Function(o) CType(o, bank).Name = bank)
        Ctl(Of RadioButton)(f, If(debit, "rbDebit", "rbCredit")).Checked = True
        ClickRow(f, "lvBankList", Function(o) CType(o, bank).Name = bank)
        PickItem(f, "CboTransfer", other)
        ' An empty otherBank means the other side is not a bank.
        If otherBank <> "" Then PickItem(f, "cboBankBankTransfer", otherBank)
        Ctl(Of Control)(f, "txtNewBalance").Text = amount
        ' Updating asks a question answered Yes; the last message shown must report the update.
        Assert.Equal("Bank Balance: Bank Balance updated", Answering(Sub() Click(f, "btnUpdate"), yes:=True).Last())
    End Sub

    <Fact>
    Public Sub BankDeposit_DepositsCashIntoABankAndTransfersToAnotherBank()
        Login()
        Dim b As New Books
        Using f As New FreightUI.addBankDeposit
            Quietly(Sub() f.Show())
            ' 1000 of cash goes into the first bank.
            BankEntry(f, b.Bank, True, "Assets : Current Assets : Cash", "", "1000")
            ' 400 goes out of the first bank into the second; the other side is the Checking
            ' Account item, which both banks share.
            BankEntry(f, b.Bank, False, "Assets : Current Assets : Checking Account", b.Bank2, "400")
            Dim listed As List(Of bank) = Rows(Of bank)(f, "lvBankList")
            ' The first bank holds 1000 - 400 = 600 and the second holds 400.
            Assert.Equal({600D, 400D}, {listed.Single(Function(x) x.bankid = b.BankId).AccountBalance, listed.Single(Function(x) x.bankid = b.Bank2Id).AccountBalance})
        End Using
        ' Cash is credited 1000. The Checking Account item gains 1000 from the deposit, and the
        ' transfer both debits and credits it 400, so it stays at 1000.
        Assert.Equal({-1000D, 1000D}, {b.Net("Cash"), b.Net("Checking Account")})
    End Sub

    <Fact>
    Public Sub BankReconciliation_ListsTheBanksEntriesShowsTheDifferenceAndSavesATimingItem()
        Login()
        Dim b As New Books
        ' A deposit as Bank/Cash Balance & Transactions makes it (its procedure), and a cheque that the bank has not paid yet.
        Scalar("CALL editbankbalance1(@p0, 0, 500, 1, NOW(), 'Debit Bank', '', 'CASH DEPOSIT', @p1, @p2, @p3, @p4, '', '', 0, 1, 0, @p5)", b.BankId, b.Account("Current Assets"), b.Item("Checking Account"), b.Account("Current Assets"), b.Item("Cash"), b.Cur)
        ' A rent cheque of 20 out of the bank, debiting Office Expenses.
        Scalar("CALL editbankbalance1(0, @p0, 20, 1, NOW(), 'Credit Bank', '4411', 'RENT', @p1, @p2, @p3, @p4, '', '', 0, 1, 0, @p5)", b.BankId, b.Account("Office Expenses"), b.Item("Office Expenses"), b.Account("Current Assets"), b.Item("Checking Account"), b.Cur)
        Using f As New FreightUI.UIBankReconciliation
            Quietly(Sub() f.Show())
            ' Picking the bank loads its entries for reconciling.
            PickItem(f, "cboReconcileBanks", b.Bank)
            ' Each entry's amount is read as its debit item's balance plus its credit item's
            ' balance: 500 for the deposit and 20 for the cheque.
            Assert.Equal({500D, 20D}, Rows(Of transaction)(f, "lvReconcileList").Select(Function(t) t.DrAccountItem.AccountItemBalance + t.CrAccountItem.AccountItemBalance))
            ' The book side is 500 - 20 = 480.
            Assert.Equal(480D, CDec(Ctl(Of Label)(f, "lblReconcileAmount").Text))
            Assert.Equal("480.00", Ctl(Of Label)(f, "lblBankBalance").Text)
            Ctl(Of Control)(f, "txtBankBalance").Text = "500"
            ' A statement balance of 500 is 20 above the books' 480.
            Assert.Equal("Transactions Balance will increase by 20.00", Ctl(Of Label)(f, "lblDifference").Text)
            Dim grid As DataGridView = Ctl(Of DataGridView)(f, "dgvReconciliationStatement")
            ' A timing row for the cheque the bank has not paid yet.
            grid.Rows.Add(New Object() {"Less", "Outstanding cheque", 20D, 0})
            Quietly(Sub() Click(f, "btnSaveReconciliationStatement"))
            ' The grid is emptied, so the rows after btnReport can only have been read back from
            ' what was saved.
            grid.Rows.Clear()
            Quietly(Sub() Click(f, "btnReport"))
            ' The saved row comes back with its kind, text and amount.
            Assert.Equal({"Less", "Outstanding cheque", "20.00"}, {CStr(grid.Rows(0).Cells(0).Value), CStr(grid.Rows(0).Cells(1).Value), CDec(grid.Rows(0).Cells(2).Value).ToString("0.00")})
            ' The balance per bank statement sums every row, not just the one edited: 480 - 30 - 5.
            grid.Rows.Add(New Object() {"Less", "Outstanding cheque", 5D, 0})
            Ctl(Of Control)(f, "txtBankBalance").Text = "445"
            ' The first row is changed to 30 after the second row of 5 is added.
            grid.Rows(0).Cells(2).Value = 30D
            ' The figure per bank statement, 445, matches the typed balance, so the status reads
            ' Reconciled.
            Assert.Equal({445D, "Reconciled"}, {CDec(Ctl(Of Label)(f, "lblBalancePerBankStatement").Text), CObj(Ctl(Of Label)(f, "lblReconStatus").Text)})
        End Using
    End Sub

    <Fact>
    Public Sub Assets_EntersAnAssetTypeAndAnAssetBoughtByChequeAndDepreciatesIt()
        Login()
        Dim b As New Books
        Dim type As String = Unique("VEHICLES ")
        Using f As New FreightUI.UIAssetTypes
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtassettype").Text = type
            ' The rate is typed as a percent: 12.5.
            Ctl(Of Control)(f, "txtAmt").Text = "12.5"
            Quietly(Sub() Click(f, "btnAdd"))
            ' Its 12.5 % rate is listed as it is, so an edit saved unchanged keeps it (not rounded to 12).
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = type AndAlso i.SubItems(1).Text = "12.5")
            row.Selected = True
            ' Clicking the row loads the type into the fields.
            Raise(Ctl(Of ListView)(f, "lvResults"), "OnClick")
            Click(f, "btnAdd")
            ' The first btnAdd opens the edit; the second saves it with nothing changed.
            Quietly(Sub() Click(f, "btnAdd"))
            ' The rate is stored as a fraction: 12.5 % is 0.125.
            Assert.Equal(0.125D, CDec(Scalar("SELECT DepreciationRate FROM fixedassettypes WHERE assettypename = @p0", type)))
        End Using
        Dim truck As String = Unique("TOYOTA HILUX ")
        Using f As New FreightUI.UINewAssets
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            PickItem(f, "cboFixedAssetType", type)
            Ctl(Of Control)(f, "txtDescription").Text = truck
            Ctl(Of Control)(f, "txtAmt").Text = "12000"
            ' Bought a year ago, so depreciating to today covers one year.
            Ctl(Of DateTimePicker)(f, "dtpDateAcquired").Value = Date.Today.AddYears(-1)
            PickItem(f, "cboVendor", b.Vendor)
            PickItem(f, "cboAssetAccount", "Assets : Motor Vehicles")
            PickItem(f, "cboAccumDepreciationAccount", "Assets : Accumulated Depreciation")
            ' Picked by account, because the list shows items of every currency's accounts.
            PickItem(f, "cboDeprExpensesAccount", Function(o) CType(o, accountItem).Account.accountId = b.Account("Depreciation Expense"))
            PickItem(f, "cboCashTransfer", "Assets : Current Assets : Checking Account")
            Ctl(Of Control)(f, "txtChequeNumber").Text = "500600"
            ' Saving with no message; the asset is bought by cheque through the Checking Account
            ' item.
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The asset takes its type's rate, 0.125.
            Assert.Equal(0.125D, CDec(Scalar("SELECT DepreciationPercent FROM fixedassets WHERE Description = @p0", truck)))
        End Using
        Using f As New FreightUI.UIFixedAssets
            Quietly(Sub() f.Show())
            Dim list As Object = Ctl(Of Control)(f, "lvFixedAssets")
            ' The asset is checked in the list; depreciation acts on the checked rows.
            list.CheckedObjects = Rows(Of fixedasset)(f, "lvFixedAssets").Where(Function(a) a.Description = truck).ToList()
            ' Depreciation asks one confirmation, answered Yes.
            Assert.Equal({"Items Depreciation: Depreciate Selected Items to Today??"}, Answering(Sub() Part(Of ToolStripButton)(f, "tbDepreciate").PerformClick(), yes:=True))
            ' The list is refreshed, so the net book value is read after the depreciation.
            Part(Of ToolStripButton)(f, "tsRefresh").PerformClick()
            ' One year at 12.5 % of 12000 is 1500, leaving 12000 - 1500 = 10500.
            Assert.Equal(10500D, Rows(Of fixedasset)(f, "lvFixedAssets").Single(Function(a) a.Description = truck).netBookValue)
        End Using
        ' The vehicle is debited 12000, the first bank pays 12000, and the year's 1500 is debited
        ' to expense and credited to accumulated depreciation.
        Assert.Equal({12000D, -12000D, 1500D, -1500D}, {b.Net("Motor Vehicles"), b.BankBalance(), b.Net("Depreciation Expense"), b.Net("Accumulated Depreciation")})
        ' Discarded, it leaves the list of assets in use and the books: what was left of its value is written off.
        Using f As New FreightUI.UIFixedAssets
            Quietly(Sub() f.Show())
            Dim list As Object = Ctl(Of Control)(f, "lvFixedAssets")
            list.CheckedObjects = Rows(Of fixedasset)(f, "lvFixedAssets").Where(Function(a) a.Description = truck).ToList()
            ' Discards the checked asset.
            Part(Of ToolStripButton)(f, "tbDiscardAsset").PerformClick()
            Assert.DoesNotContain(Rows(Of fixedasset)(f, "lvFixedAssets"), Function(a) a.Description = truck)
            ' Shows the discarded assets, where the truck is now listed.
            Part(Of ToolStripButton)(f, "tsDiscardedItems").PerformClick()
            Assert.Contains(Rows(Of fixedasset)(f, "lvFixedAssets"), Function(a) a.Description = truck)
        End Using
        ' The vehicle's 12000 is taken out, the 1500 of accumulated depreciation is reversed, and
        ' the 10500 left is written off to expense: 1500 + 10500 = 12000.
        Assert.Equal({0D, 12000D, 0D}, {b.Net("Motor Vehicles"), b.Net("Depreciation Expense"), b.Net("Accumulated Depreciation")})
    End Sub

    ' Opens a report screen on the period, runs it (its Refresh button) and gives the dataset named.
    Private Shared Function Report(f As Form, dataset As String, from As Date, upto As Date, Optional pick As Action(Of Form) = Nothing) As DataSet
        Quietly(Sub() f.Show())
        Ctl(Of DateTimePicker)(f, "dtpfrom").Value = from
        Ctl(Of DateTimePicker)(f, "dtpto").Value = upto
        ' The period is set before pick runs, and pick runs before the report is run.
        If pick IsNot Nothing Then pick(f)
        Quietly(Sub() Click(f, "btnReport"))
        ' An empty dataset name gives Nothing, for screens that are read through their controls.
        Return If(dataset = "", Nothing, DataOf(f, dataset))
    End Function

    Private Shared Function Total(t As DataTable, column As String, Optional where As Func(Of DataRow, Boolean) = Nothing) As Decimal
        ' With no where, every row counts; DBNull values count as 0.
        Return t.Rows.Cast(Of DataRow).Where(If(where, Function(r) True)).Sum(Function(r) If(IsDBNull(r(column)), 0D, CDec(r(column))))
    End Function

    <Fact>
    Public Sub Reports_ShowTheMonthsEntriesWithTotalsThatAddUp()
        Login()
        Dim b As New Books
        ' A month of its own: two bills, one paid in part by cheque, an expense and a cash deposit to the bank, and a sale
        ' for cash, each entered through the procedure its screen calls.
        Dim m As New Date(2200 + CInt(DateTime.Now.Ticks Mod 700), 3, 1)
        Dim ap As Integer = b.Item("Accounts Payable"), exp As Integer = b.Item("Office Expenses"), chk As Integer = b.Item("Checking Account"), cash As Integer = b.Item("Cash")
        ' Bill B1 of 1000 on day 1. The CALL's result is taken as the bill's id, which the payment
        ' below uses.
        Dim bill1 As Integer = CInt(Scalar("CALL addbill(1000, @p0, 1, 'B1', @p1, @p2, '', @p1, @p3, @p4, 'Expense', '', @p5, @p6, '', '', 0, 0, 1, 0, @p7, 1)", b.VendorId, m, b.ChargeId, b.Account("Office Expenses"), exp, b.Account("Accounts Payable"), ap, b.Cur))
        ' Bill B2 of 500 the next day.
        Scalar("CALL addbill(500, @p0, 1, 'B2', @p1, @p2, '', @p1, @p3, @p4, 'Expense', '', @p5, @p6, '', '', 0, 0, 1, 0, @p7, 1)", b.VendorId, m.AddDays(1), b.ChargeId, b.Account("Office Expenses"), exp, b.Account("Accounts Payable"), ap, b.Cur)
        ' 300 of B1 is paid by cheque from the first bank on day 6.
        Scalar("CALL addbillpayment(300, @p0, '7001', 1, @p1, @p2, @p3, @p4, '', '', @p5, 1)", bill1, b.BankId, m.AddDays(5), b.Account("Current Assets"), chk, b.Cur)
        ' An expense of 120 paid by cheque from the first bank on day 7.
        Scalar("CALL addexpensetransaction(@p0, 120, 1, @p1, 0, '7002', @p2, @p3, '', '', @p4, @p5, '', '', @p6, '', '', 0, 0, 0, 0, 'TONER', @p7)", b.ChargeId, m.AddDays(6), b.Account("Office Expenses"), exp, b.Account("Current Assets"), chk, b.BankId, b.Cur)
        ' 2000 of cash is deposited to the bank on day 3.
        Scalar("CALL editbankbalance1(@p0, 0, 2000, 1, @p1, 'Debit Bank', '', 'CASH DEPOSIT', @p2, @p3, @p2, @p4, '', '', 0, 1, 0, @p5)", b.BankId, m.AddDays(2), b.Account("Current Assets"), chk, cash, b.Cur)
        ' A cash sale of 800 on day 4.
        Scalar("CALL Addtransaction(800, @p0, 'CASH SALE', @p1, @p2, '', '', @p3, @p4, '', '', 1, @p5, 1)", m.AddDays(3), b.Account("Current Assets"), cash, b.Account("Sales"), b.Item("Sales"), b.Cur)
        Dim upto As Date = m.AddMonths(1).AddDays(-1)

        Dim tb As DataTable = Report(New FreightUI.UITrialBalance, "DsReports", m, upto).Tables("dtTrialBalance")
        ' Each entry has one debit and one credit: 1000 + 500 + 300 + 120 + 2000 + 800 = 4720 on
        ' each side.
        Assert.Equal({4720D, 4720D}, {Total(tb, "Dr"), Total(tb, "Cr")})
        Dim bs As DataSet = Report(New FreightUI.UIBalanceSheetNew, "DsSolutionReport", m, upto)
        ' Assets: Checking 2000 - 300 - 120 = 1580, Cash 800 - 2000 = -1200, together 380.
        ' Payable: -1500 + 300 = -1200. Profit: expenses 1620 less income 800 = 820.
        Assert.Equal({380D, -1200D, 820D}, {Total(bs.Tables("dtBalanceSheetAssets"), "NetBalance"), Total(bs.Tables("dtBalanceSheetLiability"), "NetBalance"), Total(bs.Tables("dtBalanceSheetProfit"), "NetBalance")})
        Dim inc As DataSet = Report(New FreightUI.UITotalIncomeStatement, "DsReports", m, upto)
        ' The income statement uses the same table names: Sales reads -800, and expenses 1000 +
        ' 500 + 120 = 1620.
        Assert.Equal({-800D, 1620D}, {Total(inc.Tables("dtBalanceSheetAssets"), "NetBalance"), Total(inc.Tables("dtBalanceSheetLiability"), "NetBalance")})
        Dim pl As DataTable = Report(New FreightUI.UIProfitAndLossByPeriod, "DsReports", m, upto).Tables("dtProfitAndLossByMonthAccrual")
        ' Income of 800 against expenses of 1620, both as positive amounts.
        Assert.Equal({800D, 1620D}, {Total(pl, "IncAmountPaid"), Total(pl, "ExpAmountPaid")})
        Dim bank As DataTable = Report(New FreightUI.UIBankTransactions, "dsReports", m, upto, Sub(f) PickItem(f, "cboBank", b.Bank)).Tables("dtBankTransactions")
        ' The bank takes 2000 in and pays 300 + 120 = 420 out, ending at 1580.
        Assert.Equal({2000D, 420D, 1580D}, {Total(bank, "Dr"), Total(bank, "Cr"), CDec(bank.Rows(bank.Rows.Count - 1)("Balance"))})
        Dim cf As DataTable = Report(New FreightUI.UICashFlowStatement, "DsReports", m, upto).Tables("dtBankTransactions")
        ' The cash flow's net, debits less credits, matches the 380 of assets.
        Assert.Equal(Total(cf, "Dr") - Total(cf, "Cr"), 380D)
        Dim vendor As DataTable = Report(New FreightUI.UIVendorStatement, "dsInvoice", m, upto, Sub(f)
                                                                                                     PickItem(f, "cboClients", b.Vendor)
                                                                                                     Raise(Ctl(Of ComboBox)(f, "cboClients"), "OnSelectionChangeCommitted")
                                                                                                 End Sub).Tables("dtCustomerStatement1")
        ' The vendor is billed 1500 and paid 300, and ends owing 1200.
        Assert.Equal({1500D, 300D, 1200D}, {Total(vendor, "Cr"), Total(vendor, "Dr"), CDec(vendor.Rows(vendor.Rows.Count - 1)("Balance"))})
        ' Accounts Payable is picked by item id, since every Books has one.
        Dim ac As DataSet = Report(New FreightUI.UIAccountTransactions, "dsReports", m, upto, Sub(f) PickItem(f, "cboAccount", Function(o) CType(o, accountItem).AccountItemId = ap))
        ' The payable is debited 300 by the payment and credited 1500 by the two bills.
        Assert.Equal({300D, 1500D}, {Total(ac.Tables("dtBankTransactions"), "Dr"), Total(ac.Tables("dtBankTransactions"), "Cr")})
        Using f As New FreightUI.UIVendorAgeReport
            Quietly(Sub() f.Show())
            ' The vendor age report loads when the screen opens and shows the 1200 still owed.
            Assert.Equal(1200D, Total(DataOf(f, "dsReports").Tables("dtVendorAge"), "total", Function(r) CStr(r("VendorName")) = b.Vendor))
        End Using
        Using f As New FreightUI.UIGeneralLedger
            Report(f, "", m, upto, Sub(g) Ctl(Of RadioButton)(g, "rbGeneralLedger").Checked = True)
            Dim lines = Ctl(Of ListView)(f, "lvLedger").Items.Cast(Of ListViewItem)
            ' Six entries of two lines each make 12 ledger lines.
            Assert.Equal(12, lines.Count)
            ' The fifth column holds each line's amount; Val reads its leading number, and the
            ' lines sum to 4720.
            Assert.Equal(4720D, lines.Sum(Function(i) Val(i.SubItems(4).Text)))
        End Using
    End Sub

    ' Only a transfer may be edited or deleted on the ledger: clicking a transfer and then another entry leaves both
    ' buttons off again.
    <Fact>
    Public Sub Ledger_OffersEditAndDeleteOnlyWhileATransferIsClicked()
        Login()
        Dim b As New Books
        ' April of a far-off year, holding only these two entries.
        Dim m As New Date(2200 + CInt(DateTime.Now.Ticks Mod 700), 4, 1)
        ' A transfer of 500 from Cash to the Checking Account item.
        Scalar("CALL Addtransaction(500, @p0, 'BANK TRANSFER', @p1, @p2, '', '', @p1, @p3, '', '', 1, @p4, 1)", m, b.Account("Current Assets"), b.Item("Checking Account"), b.Item("Cash"), b.Cur)
        Scalar("CALL Addtransaction(800, @p0, 'CASH SALE', @p1, @p2, '', '', @p3, @p4, '', '', 1, @p5, 1)", m, b.Account("Current Assets"), b.Item("Cash"), b.Account("Sales"), b.Item("Sales"), b.Cur)
        Using f As New FreightUI.UIGeneralLedger
            Report(f, "", m, m.AddDays(1), Sub(g) Ctl(Of RadioButton)(g, "rbGeneralLedger").Checked = True)
            Dim lv As ListView = Ctl(Of ListView)(f, "lvLedger")
            For Each entry In {"BANK TRANSFER", "CASH SALE"}
                ' The selection is cleared, so only one entry is selected at each click.
                lv.SelectedItems.Clear()
                ' The third column starts with the entry's description.
                lv.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(2).Text.StartsWith(entry)).Selected = True
                Raise(lv, "OnClick")
                ' Edit and Delete are both on for the transfer and both off for the sale.
                Assert.Equal({entry = "BANK TRANSFER", entry = "BANK TRANSFER"}, {Ctl(Of Control)(f, "btnEdit").Enabled, Ctl(Of Control)(f, "btnDelete").Enabled})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Accounts_SavesAnAccountWhoseItemsABankIsKeptUnder()
        Login()
        ' A new currency with no accounts yet, so the bank screen offers only what this test
        ' makes.
        Dim sym As String = Unique("A"), cur As Integer = TestData.Currency(sym), bank As String = Unique("GCB ")
        Using f As New FreightUI.UIAccountSetup
            Quietly(Sub() f.Show())
            Ctl(Of Control)(f, "txtAccountName").Text = "Current Assets"
            PickItem(f, "cboAccountType", "Assets")
            PickItem(f, "cboCategory", "Current Assets")
            PickItem(f, "cboCurrency", sym)
            ' Saving a Current Assets account in the new currency.
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem), Function(i) i.Text = "Current Assets")
        End Using
        Using f As New FreightUI.AddBank
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = bank
            Ctl(Of Control)(f, "txtAccountNo").Text = "1020304050"
            PickItem(f, "cboCurrency", sym)
            ' The bank's ledger list offers exactly the two items made with the account, in this
            ' order.
            Assert.Equal({"Assets : Current Assets : Checking Account", "Assets : Current Assets : Savings Account"}, Ctl(Of ComboBox)(f, "cboAccount").Items.Cast(Of accountItem).Select(Function(i) i.AccountCombo))
            ' Saving with no ledger account shows this message and saves nothing.
            Assert.Equal({"Value Required: Please select the ledger account"}, Answering(Sub() Click(f, "btnAdd")))
            PickItem(f, "cboAccount", "Assets : Current Assets : Savings Account")
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
        End Using
        ' The bank takes the currency of the account its item belongs to.
        Assert.Equal(cur, CInt(Scalar("SELECT b.CurrencyID FROM banks b JOIN accountitems ai ON ai.accountItemId = b.AccountItemID WHERE b.bankname = @p0 AND ai.accountItemName = 'Savings Account'", bank)))
    End Sub

    ' The accounts a processed salary posts to (ProcessEmployeeSalary), kept in the chart of books, and an employee on the
    ' payroll with a basic salary.
    Private Shared Function Payroll(b As Books, basic As Integer, Optional tax As Integer = 0) As Integer
        ' Name, type and category of each account, added in the chart's currency as in Books.
        For Each a In {({"Salaries", "Expense", 6}), ({"Salaries Payable", "Liability", 3}), ({"Income Tax Payable", "Liability", 3}), ({"SSF Payable", "Liability", 3}),
                       ({"SSF Employer", "Expense", 6}), ({"Staff Loans", "Assets", 2}), ({"Salary Advance", "Assets", 2})}
            Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), b.Cur)
        Next
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'ASARE')", Unique("ADJOA"))
        ' The employee's basic salary; tax is stored as the incometax value (0 unless given).
        TestData.Insert("INSERT INTO payrollbasicsalary (employeeid, basicsalary, incometax) VALUES (@p0, @p1, @p2)", emp, basic, tax)
        Return emp
    End Function

    ' Debits less credits of the lines that sql (a WHERE on vwtransactionlines, with @p0, @p1 ...) picks.
    Private Shared Function Lines(where As String, ParamArray values() As Object) As Decimal
        ' where is added to the SQL as text; only the values are bound, as @p0, @p1 ...
        Return CDec(Scalar("SELECT IFNULL(SUM(Dr - Cr), 0) FROM vwtransactionlines WHERE " & where, values))
    End Function

    <Fact>
    Public Sub ProcessSalaries_PostsTheSalaryToTheBooksAndTheRollbackTakesItBack()
        Login()
        Dim b As New Books
        Dim emp As Integer = Payroll(b, 3000)
        ' The 28th of a month in a year between 2300 and 2899, a day that exists in every month.
        Dim m As New Date(2300 + CInt(DateTime.Now.Ticks Mod 600), 1 + CInt(DateTime.Now.Ticks Mod 12), 28)
        Using f As New FreightUI.UIProcessSalary
            Quietly(Sub() f.Show())
            Ctl(Of DateTimePicker)(f, "dtpSalaryDate").Value = m
            ' Lists the employees to be processed for the date.
            Quietly(Sub() Click(f, "btnEmployees"))
            Dim name As String = CStr(Scalar("SELECT employeename FROM employees WHERE employeeid = @p0", emp))
            ' The employee's row is checked, found by name.
            Ctl(Of ListView)(f, "lvEmpToProcess").Items.Cast(Of ListViewItem).Single(Function(i) i.Text.Contains(name)).Checked = True
            PeopleSettingsTests.Confirming(Sub() Click(f, "btnProcess"))
            Settling()
            ' With no tax or deductions, the 3000 is debited to Salaries and credited to Salaries
            ' Payable.
            Assert.Equal({3000D, -3000D}, {b.Net("Salaries"), b.Net("Salaries Payable")})
            ' The trial balance from the 1st (the 28th less 27 days) to the 28th shows the same
            ' 3000 on both sides.
            Dim tb As DataTable = Report(New FreightUI.UITrialBalance, "DsReports", m.AddDays(-27), m).Tables("dtTrialBalance")
            Assert.Equal({3000D, 3000D}, {Total(tb, "Dr", Function(r) CStr(r("AccountName")) = "Salaries"), Total(tb, "Cr", Function(r) CStr(r("AccountName")) = "Salaries Payable")})
            PeopleSettingsTests.Confirming(Sub() Click(f, "btnRollBack"))
        End Using
        ' The rollback leaves both items back at 0.
        Assert.Equal({0D, 0D}, {b.Net("Salaries"), b.Net("Salaries Payable")})
    End Sub

    <Fact>
    Public Sub SalaryPosting_BalancesAndSendsEachDeductionWhereItGoes()
        Login()
        Dim b As New Books
        ' Basic salary 2000, with income tax on (1).
        Dim emp As Integer = Payroll(b, 2000, 1)
        ' A contribution marked as SSF, debiting the SSF Employer item and crediting the SSF
        ' Payable account.
        Dim ssf As Integer = TestData.Insert("INSERT INTO pay_contribution_type (Contribution_Type_Name, SSF, DrAccountID, DrAccountItemID, CrAccountID) VALUES (@p0, 1, @p1, @p2, @p3)",
                                             Unique("SSNIT"), b.Account("SSF Employer"), b.Item("SSF Employer"), b.Account("SSF Payable"))
        ' The employee pays 5.5 % and the employer 13 %, as percentages.
        TestData.Insert("INSERT INTO payrollemployeecontributions (employeeid, contributionid, EmployeeAmount, EmployerAmount, variation) VALUES (@p0, @p1, 5.5, 13, 'PERCENTAGE')", emp, ssf)
        Dim m As New Date(2300 + CInt(DateTime.Now.Ticks Mod 600), 1 + CInt(DateTime.Now.Ticks Mod 12), 20)
        ' A staff loan and a salary advance paid out of cash, as their screens pay them, are recovered through this pay.
        Scalar("CALL addemployeeloan(@p0, 1000, 0, @p1, 1, '', 'Cash', 0, '', @p2, @p3, 'Assets', 'Cash', 0)", emp, m.AddDays(-10), b.Account("Current Assets"), b.Item("Cash"))
        ' 300 of salary advance, paid out of cash five days before the pay date.
        Scalar("CALL addemployeeSalaryAdvance(@p0, 300, 0, @p1, 1, '', 'Cash', 0, '', @p2, @p3, 'Assets', 'Cash', 0, @p1)", emp, m.AddDays(-5), b.Account("Current Assets"), b.Item("Cash"))
        ' The pay takes back 200 of the loan and all 300 of the advance.
        Dim s As New payrollprocesssalary With {.salarydate = m, .auser = New User(1), .employee = New employee(emp), .loans = 200, .SalaryAdvance = 300}
        ' ProcesNumber gives the run number that AddEmplyeeSalary is called with; the task's
        ' result must be True.
        Assert.True(s.AddEmplyeeSalary(s.ProcesNumber()).Result)
        Dim sal As String = "SAL-" & CStr(Scalar("SELECT salaryid FROM payrollpayments WHERE employeeid = @p0", emp))
        Dim pay As Func(Of String, Decimal) = Function(c) CDec(Scalar("SELECT " & c & " FROM payrollpayments WHERE employeeid = @p0", emp))
        ' The salary entry's lines sum to 0, so debits equal credits.
        Assert.Equal(0D, Lines("EntryKey = @p0", sal))
        ' Gross pay goes to Salaries; net pay, tax, and both SSF parts are credited to their
        ' payables (SSF Payable is read by account); the employer's part is debited to SSF
        ' Employer.
        Assert.Equal({pay("grosspay"), -pay("netpay"), -pay("incometax"), -pay("ssfdeduction") - pay("employerssf"), pay("employerssf")},
                     {b.Net("Salaries"), b.Net("Salaries Payable"), b.Net("Income Tax Payable"), Lines("accountid = @p0", b.Account("SSF Payable")), b.Net("SSF Employer")})
        ' What was paid out as the loan and the advance, less what the pay took back, on the items they were paid to.
        For Each kept In {({"LOAN-", "payroll_loans", "loanid", 800}), ({"ADV-", "payroll_salaryadvances", "SalaryAdvanceid", 0})}
            ' The key of the latest loan or advance paid out, such as LOAN- followed by its id.
            Dim paidOut As String = kept(0) & CStr(Scalar("SELECT MAX(" & kept(2) & ") FROM " & kept(1) & " WHERE employeeid = @p0", emp))
            ' Sums that payout's lines and the salary's lines on the item the payout debited: the
            ' loan leaves 1000 - 200 = 800, the advance 300 - 300 = 0.
            Assert.Equal(CDec(kept(3)), Lines("EntryKey IN (@p0, @p1) AND (accountid, accountItemId) = (SELECT DrAccountID, DrAccountItemID FROM transactions WHERE EntryKey = @p0)", paidOut, sal))
        Next
    End Sub

    <Fact>
    Public Sub BankLetters_OffersTheCompanyBankAndPrintsItOnTheLetter()
        Login()
        Dim b As New Books
        Using f As New FreightUI.UIBankLetters
            Quietly(Sub() f.Show())
            ' The bank list holds the company's banks, so the bank from Books is offered.
            PickItem(f, "cboEmpBank", b.Bank)
            Quietly(Sub() Click(f, "btnLetter"))
            ' The letter's bank details hold one row, naming the bank picked.
            Assert.Equal(b.Bank, CStr(DataOf(f, "dsPayRollStuff").Tables("dtBankDetails").Rows.Cast(Of DataRow).Single()("bankname")))
        End Using
    End Sub

    ' A day of petty cash in the currency of books: a float of 500 in cash, and payments out of it: 40 on a customer's
    ' shipment, 60 for a truck and 25 to staff.
    Private Shared Function PettyCashDay(b As Books) As Date
        ' A day in a year between 2500 and 2899; the day of the month is at most 28, so the date
        ' is valid in any month.
        Dim d As New Date(2500 + CInt(DateTime.Now.Ticks Mod 400), 1 + CInt(DateTime.Now.Ticks Mod 12), 1 + CInt(DateTime.Now.Ticks Mod 28))
        TestData.Insert("INSERT INTO pettycash (pettycashday, paymode, pettycashamount, CurrencyId) VALUES (@p0, 'Cash', 500, @p1)", d, b.Cur)
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("CLIENT "))
        ' Each entry holds an amount, a customer id (0 for none) and a car number ('' for none).
        For Each p In {({40, client, ""}), ({60, 0, "GR 1234-20"}), ({25, 0, ""})}
            ' Every payment is made for the charge, paid to the staff member, in this currency.
            TestData.Insert("INSERT INTO pettycashtransactions (descriptionid, expenseamount, expenseuserid, expensedate, recipientid, customerid, carnumber, account, transtype, CurrencyId) " &
                            "VALUES (@p0, @p1, 1, @p2, @p3, @p4, @p5, 'cr', 'Payment', @p6)", b.ChargeId, p(0), d, b.StaffId, p(1), p(2), b.Cur)
        Next
        Return d
    End Function

    <Fact>
    Public Sub DailyFloats_ShowsTheDaysFloatItsPaymentsAndTheApproval()
        Login()
        Dim b As New Books
        Dim d As Date = PettyCashDay(b)
        ' Only the Boss group approves a day.
        Dim group As Reflection.FieldInfo = GetType(FreightUI.UIManageCurrency).Assembly.GetType("FreightUI.ModMain").GetField("UserGroup")
        ' The old group is kept, so it can be put back once the screen is closed.
        Dim was As Object = group.GetValue(Nothing)
        group.SetValue(Nothing, "Boss")
        Using f As New FreightUI.UINewDailySummary
            Quietly(Sub() f.Show())
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = d
            Ctl(Of DateTimePicker)(f, "dtpto").Value = d
            Quietly(Sub() Click(f, "btnRefresh"))
            Dim ds As DataSet = DataOf(f, "DAccounting")
            ' The day's float is 500 and its payments come to 40 + 60 + 25 = 125.
            Assert.Equal({500D, 125D}, {Total(ds.Tables("dtPettyCashPayments"), "pettycashamount"), Total(ds.Tables("dtDailySummary"), "amount")})
            ' Split by kind: the 40 with a customer, the 60 with a car number, and the 25 with
            ' neither.
            Assert.Equal({40D, 60D, 25D}, {Total(ds.Tables("dtCustomerAccDetails"), "Amount"), Total(ds.Tables("dtDriverAccDetails"), "amount"), Total(DataOf(f, "dsOtherExpenses").Tables("dtDailySummaryEmpAcc"), "amount")})
            Quietly(Sub() Click(f, "btnApprove"))
            ' Approving marks the day APPROVED.
            Assert.Equal("APPROVED", CStr(ds.Tables("dtApproveSummary").Rows(0)("Approved")))
        End Using
        group.SetValue(Nothing, was)
    End Sub

    <Fact>
    Public Sub PettyCashCreditTransactions_ListsThePeriodsPaymentsAndTheirTotal()
        Login()
        Dim b As New Books
        Dim d As Date = PettyCashDay(b)
        Using f As New FreightUI.UIPettCashTransactionsCredits
            Quietly(Sub() f.Show())
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = d
            Ctl(Of DateTimePicker)(f, "dtpto").Value = d
            Quietly(Sub() Click(f, "btnRefresh"))
            Dim ds As DataSet = DataOf(f, "dsOtherExpenses")
            ' The day's three payments, in the order they were entered.
            Assert.Equal({40D, 60D, 25D}, ds.Tables("dtPettyCashBook").Rows.Cast(Of DataRow).Select(Function(r) CDec(r("expenseamount"))))
            ' One sum row for the currency: its symbol and 125.00.
            Assert.Equal(b.Sym & " 125.00", String.Join(";", ds.Tables("dtPettyCashBookSum").Rows.Cast(Of DataRow).Select(Function(r) r("CurrencySymbol") & " " & CDec(r("expenseamount")).ToString("0.00"))))
        End Using
    End Sub

    <Fact>
    Public Sub PettyCashRequests_ListsTheDaysRequestsWithWhoAskedAndForWhat()
        Login()
        Dim b As New Books
        Dim d As New Date(2500 + CInt(DateTime.Now.Ticks Mod 400), 1 + CInt(DateTime.Now.Ticks Mod 12), 1 + CInt(DateTime.Now.Ticks Mod 28))
        For Each amount In {150, 75}
            ' Two requests of 150 and 75, both for the charge and the staff member.
            TestData.Insert("INSERT INTO pettycashrequests (descriptionid, expenseamount, expenseuserid, expensedate, recipientid, Description) VALUES (@p0, @p1, 1, @p2, @p3, 'FUEL')", b.ChargeId, amount, d, b.StaffId)
        Next
        Using f As New FreightUI.UIPettyCashRequestRpt
            Quietly(Sub() f.Show())
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = d
            ' Only the from date is set; the day's requests are listed.
            Quietly(Sub() Click(f, "btnRefresh"))
            Dim listed = DataOf(f, "dsOtherExpenses").Tables("dtPettyCashRequest").Rows.Cast(Of DataRow)
            Assert.Equal({150D, 75D}, listed.Select(Function(r) CDec(r("expenseamount"))))
            ' Each row gives the charge, the staff member's first name as set in Books, and the
            ' description.
            Assert.All(listed, Sub(r) Assert.Equal({b.Charge, "KWAME", "FUEL"}, {CStr(r("chargename")), CStr(r("employeename")), CStr(r("Description"))}))
        End Using
    End Sub

    <Fact>
    Public Sub MarginsTransactions_ListsTheIncomeAndExpensesWithTheRunningMargin()
        Login()
        Dim b As New Books
        ' A month in a year between 2900 and 2989, with only these entries.
        Dim m As New Date(2900 + CInt(DateTime.Now.Ticks Mod 90), 1 + CInt(DateTime.Now.Ticks Mod 12), 1)
        ' An expense of 120 paid out of cash on day 3.
        Scalar("CALL addexpensetransaction(@p0, 120, 1, @p1, 0, '', @p2, @p3, '', '', @p4, @p5, '', '', 0, '', '', 0, 0, 0, 0, 'TONER', @p6)", b.ChargeId, m.AddDays(2), b.Account("Office Expenses"), b.Item("Office Expenses"), b.Account("Current Assets"), b.Item("Cash"), b.Cur)
        ' A sale of 800 for cash on day 2, before the expense.
        Scalar("CALL Addtransaction(800, @p0, 'CASH SALE', @p1, @p2, '', '', @p3, @p4, '', '', 1, @p5, 1)", m.AddDays(1), b.Account("Current Assets"), b.Item("Cash"), b.Account("Sales"), b.Item("Sales"), b.Cur)
        Dim t As DataTable = Report(New FreightUI.UIAllAccountTransactions, "dsReports", m, m.AddDays(5)).Tables("dtDetailedTransactions")
        ' Listed by date: income of 800 brings the margin to 800, then an expense of 120 brings it
        ' to 800 - 120 = 680.
        Assert.Equal({"Income 800 0 800", "Expense 0 120 680"}, t.Rows.Cast(Of DataRow).Select(Function(r) $"{r("IncType")} {CDec(r("Cr")):0} {CDec(r("Dr")):0} {CDec(r("Balance")):0}"))
    End Sub

    <Fact>
    Public Sub InvoiceAge_ByHouseBL_ShowsWhatIsStillOwedOnEachHouse()
        Login()
        Dim b As New Books
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("CLIENT "))
        Dim house As String = Unique("HBL")
        Dim hid As Integer = TestData.Insert("INSERT INTO norrarix (HouseBillOfLading, clientid) VALUES (@p0, @p1)", house, client)
        ' An invoice of 900 with 300 paid, dated 40 days back.
        TestData.Insert("INSERT INTO clientinvoices (invoicenumber, invoicedate, houseid, clientid, freightcurrencyid, invoiceamount, totalamountpaid) VALUES ('I1', NOW() - INTERVAL 40 DAY, @p0, @p1, @p2, 900, 300)", hid, client, b.Cur)
        Using f As New FreightUI.UIInvoiceAgeReport
            Quietly(Sub() f.Show())
            Dim nav As Object = Ctl(Of Control)(f, "KryptonNavigator1")
            ' Selecting the by-BL page loads the report by house BL.
            Quietly(Sub() nav.SelectedPage = Ctl(Of Control)(f, "krPageByBOL"))
            Dim row As DataRow = DataOf(f, "dsReports").Tables("dtInvoiceAgeByBL").Rows.Cast(Of DataRow).Single(Function(r) CStr(r("HouseBillOfLading")) = house)
            ' 900 - 300 = 600 is still owed, all of it in the 31-60 day column.
            Assert.Equal({600D, 600D}, {CDec(row("a31To60Days")), CDec(row("total"))})
        End Using
    End Sub

    <Fact>
    Public Sub CashInHand_ShowsTheCashOfTheScreensCurrencyWhenPayingOutOfCash()
        Login()
        Dim b As New Books
        ' A cash sale of 800 in this currency.
        Scalar("CALL Addtransaction(800, NOW(), 'CASH SALE', @p0, @p1, '', '', @p2, @p3, '', '', 1, @p4, 1)", b.Account("Current Assets"), b.Item("Cash"), b.Account("Sales"), b.Item("Sales"), b.Cur)
        Using f As New FreightUI.frmotherexpenses
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtAmount").Text = "50"
            ' The cash in hand as petty cash is topped up by 50 out of it; 750 is left for the staff loan screen.
            Assert.Equal({"Confirm Amount: Is the amount correct?"}, Answering(Sub() PickItem(f, "cboCashTransfer", "Assets : Current Assets : Cash"), yes:=True))
            ' Before the top-up, the cash in hand shows the whole 800.
            Assert.Equal(800D, CDec(Ctl(Of Label)(f, "lblCashInHand").Text))
        End Using
        Using f As New FreightUI.UIAddEmployeeLoan
            Quietly(Sub() f.Show())
            PickItem(f, "cboCashTransfer", "Assets : Current Assets : Cash")
            ' The staff loan screen sees 800 - 50 = 750 left in cash.
            Assert.Equal(750D, CDec(Ctl(Of Control)(f, "LblCashInHand").Text))
        End Using
    End Sub

    <Fact>
    Public Sub Receivables_ShowTheCustomersInvoiceReceiptDebtAndJobProfit()
        Login()
        Dim b As New Books
        ' The 10th of a month in a year between 2400 and 2489.
        Dim d As New Date(2400 + CInt(DateTime.Now.Ticks Mod 90), 1 + CInt(DateTime.Now.Ticks Mod 12), 10)
        Dim name As String = Unique("CLIENT "), client As Integer = TestData.Insert("INSERT INTO clients (clientname, clientnumber) VALUES (@p0, 'C1')", name)
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (HouseBillOfLading, clientid, stamp) VALUES (@p0, @p1, @p2)", Unique("HBL"), client, d)
        ' An invoice of 900 on the house, with 300 paid.
        Dim inv As Integer = TestData.Insert("INSERT INTO clientinvoices (invoicenumber, invoicedate, houseid, clientid, freightcurrencyid, invoiceamount, totalamountpaid) VALUES ('I1', @p0, @p1, @p2, @p3, 900, 300)", d, house, client, b.Cur)
        ' A receipt of 300 five days later.
        TestData.Insert("INSERT INTO clientpayments (invoiceid, clientid, norrarixid, amountpaid, receiptnumber, DatePaid, CurrencyId) VALUES (@p0, @p1, @p2, 300, 'R1', @p3, @p4)", inv, client, house, d.AddDays(5), b.Cur)
        ' A petty cash payment of 40 on the same house, an expense of the job.
        TestData.Insert("INSERT INTO pettycashtransactions (descriptionid, expenseamount, expensedate, houseid, customerid, account, CurrencyId) VALUES (@p0, 40, @p1, @p2, @p3, 'cr', @p4)", b.ChargeId, d, house, client, b.Cur)
        Dim upto As Date = d.AddDays(20)
        Dim statement As DataTable = Report(New FreightUI.UICustomerStatement, "dsInvoice", d.AddDays(-5), upto, Sub(f)
                                                                                                          PickItem(f, "cboClients", name)
                                                                                                          Raise(Ctl(Of ComboBox)(f, "cboClients"), "OnSelectionChangeCommitted")
                                                                                                      End Sub).Tables("dtCustomerStatement")
        ' The invoice brings the balance to 900; the receipt takes it to 900 - 300 = 600.
        Assert.Equal({"900 0 900", "0 300 600"}, statement.Rows.Cast(Of DataRow).Select(Function(r) $"{CDec(r("Dr")):0} {CDec(r("Cr")):0} {CDec(r("Balance")):0}"))
        Dim paid As DataTable = Report(New FreightUI.UIClientPaymentsRpt, "dsReports", d, upto).Tables("dtClientPayments")
        Assert.Equal(300D, Total(paid, "amountpaid", Function(r) CStr(r("clientname")) = name))
        Using f As New FreightUI.UIDebtorsNew
            Quietly(Sub() f.Show())
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = d
            Ctl(Of DateTimePicker)(f, "dtpto").Value = upto
            Quietly(Sub() Click(f, "btnDebtors"))
            ' The client's amount due is 600.
            Assert.Equal(600D, Total(DataOf(f, "dsReports").Tables("dtDebtors"), "AmountDue", Function(r) CStr(r("Clientname")) = name))
        End Using
        Using f As New FreightUI.UIClientJobsProfitLoss
            Quietly(Sub() f.Show())
            PickItem(f, "cboClient", name)
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = d
            Ctl(Of DateTimePicker)(f, "dtpto").Value = upto
            Quietly(Sub() Click(f, "btnRefresh"))
            Dim job As DataRow = DataOf(f, "DsSolutionReport").Tables("dtClientJobsProfitLoss").Rows.Cast(Of DataRow).Single()
            ' The job's income is 900 and its expenses 40, so it made 900 - 40 = 860.
            Assert.Equal({900D, 40D, 860D}, {CDec(job("TotalIncome")), CDec(job("TotalExpenses")), CDec(job("ProfitLoss"))})
        End Using
    End Sub

    ' Cheque payments of several expenses: an expense paid by cheque from a bank kept under the Current Assets account's
    ' Savings Account item is saved (the bank carries its currency, so the payment's is not taken for another) and
    ' lowers that bank.
    <Fact>
    Public Sub ChequePaymentsMulti_PaysAnExpenseByChequeFromASavingsBank()
        Login()
        Dim b As New Books
        Dim savings As String = Unique("FIDELITY ")
        ' A bank under the Savings Account item of this currency.
        Dim savingsId As Integer = TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) VALUES (@p0, @p1, @p2, @p3)", savings, b.Account("Current Assets"), b.Item("Savings Account"), b.Cur)
        Using f As New FreightUI.UIExpenseChequePaymentsMultiExpenses
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            PickItem(f, "cboExpDescription", b.Charge)
            ' PerformClick raises the radio's Click, as a mouse click does, so the recipient list
            ' offers staff.
            Ctl(Of RadioButton)(f, "rbStaff").PerformClick()
            PickItem(f, "cboRecipient", b.Staff)
            Ctl(Of Control)(f, "txtAmount").Text = "75"
            PickItem(f, "cboCashTransfer", "Assets : Current Assets : Savings Account")
            PickItem(f, "cboCashBank", savings)
            Ctl(Of Control)(f, "txtChequeNo").Text = Unique("3")
            Assert.Equal({"Confirm Amount: Is the Amount, Cheque No and Bank correct?"}, Answering(Sub() Click(f, "btnAdd"), yes:=True))
        End Using
        ' The savings bank drops by 75.
        Assert.Equal(-75D, b.BankBalance(savingsId))
    End Sub

    ' Assets register: one asset is clicked, then another is picked by keyboard (no click); Delete, answered Yes,
    ' removes the asset picked, not the one clicked before.
    <Fact>
    Public Sub FixedAssets_DeleteRemovesTheAssetPickedByKeyboardNotTheOneClickedBefore()
        Login()
        Dim clicked As String = Unique("GENERATOR "), picked As String = Unique("FORKLIFT ")
        ' Two assets, in the order clicked then picked.
        Dim ids As Integer() = {clicked, picked}.Select(Function(d) TestData.Insert("INSERT INTO fixedassets (Description, DateAcquired) VALUES (@p0, CURDATE())", d)).ToArray()
        Using f As New FreightUI.UIFixedAssets
            Quietly(Sub() f.Show())
            ClickRow(f, "lvFixedAssets", Function(a) CType(a, fixedasset).Description = clicked)
            Dim list As Object = Ctl(Of Control)(f, "lvFixedAssets")
            ' Picked by setting the selection in code, with no click raised.
            list.SelectedObject = Rows(Of fixedasset)(f, "lvFixedAssets").Single(Function(a) a.Description = picked)
            Settling()
            Assert.Equal({"Deletion Confirmation: Are you sure you want to delete the selected asset?"}, Answering(Sub() Part(Of ToolStripButton)(f, "tbDelete").PerformClick(), yes:=True))
        End Using
        ' The asset clicked is still there (count 1); the asset picked is gone (count 0).
        Assert.Equal({1, 0}, ids.Select(Function(i) CInt(Scalar("SELECT COUNT(*) FROM fixedassets WHERE assetID = @p0", i))))
    End Sub

    ' Assets register: an asset is clicked, then the selection is cleared (a click on the list's empty part) or the
    ' list refreshed; Delete turns off, so the asset clicked before cannot be removed as "the selected asset".
    <Fact>
    Public Sub FixedAssets_DeleteTurnsOffOnceNoAssetIsSelected()
        Login()
        Dim clicked As String = Unique("COMPRESSOR ")
        TestData.Insert("INSERT INTO fixedassets (Description, DateAcquired) VALUES (@p0, CURDATE())", clicked)
        Using f As New FreightUI.UIFixedAssets
            Quietly(Sub() f.Show())
            ClickRow(f, "lvFixedAssets", Function(a) CType(a, fixedasset).Description = clicked)
            ' Clicking an asset turns Delete on.
            Assert.True(Part(Of ToolStripButton)(f, "tbDelete").Enabled)
            Dim list As Object = Ctl(Of Control)(f, "lvFixedAssets")
            ' An empty list clears the selection, as a click on the list's empty part does.
            list.SelectedObjects = New ArrayList()
            Settling()
            Assert.False(Part(Of ToolStripButton)(f, "tbDelete").Enabled)
            ClickRow(f, "lvFixedAssets", Function(a) CType(a, fixedasset).Description = clicked)
            ' Refreshing the list clears the selection as well.
            Part(Of ToolStripButton)(f, "tsRefresh").PerformClick()
            Assert.False(Part(Of ToolStripButton)(f, "tbDelete").Enabled)
        End Using
    End Sub

    ' Assets register: an asset clicked and deleted (answered Yes) leaves the list, so it cannot be picked again.
    <Fact>
    Public Sub FixedAssets_ADeletedAssetLeavesTheList()
        Login()
        Dim asset As String = Unique("PHOTOCOPIER ")
        TestData.Insert("INSERT INTO fixedassets (Description, DateAcquired) VALUES (@p0, CURDATE())", asset)
        Using f As New FreightUI.UIFixedAssets
            Quietly(Sub() f.Show())
            ClickRow(f, "lvFixedAssets", Function(a) CType(a, fixedasset).Description = asset)
            ' Deleting asks for confirmation, answered Yes.
            Answering(Sub() Part(Of ToolStripButton)(f, "tbDelete").PerformClick(), yes:=True)
            ' The deleted asset is gone from the list on the same screen.
            Assert.DoesNotContain(Rows(Of fixedasset)(f, "lvFixedAssets"), Function(a) a.Description = asset)
        End Using
    End Sub

End Class
