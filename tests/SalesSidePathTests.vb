' These tests drive Receive Payments and other sales, deposit and transport forms against rows
' seeded straight into the database. House creates a client, a master BL and a house BL consigned
' to the client. Books creates a new currency with its own chart, bank and billable charge; its
' Invoice posts invoices to the receivable, and its Net checks that the ledger lines and the
' stored balance agree. Forms are driven by control name. Private handlers and members are reached
' by reflection through Raise and Member, and the object lists are used late-bound through their
' Objects and SelectedObject. Form actions run inside Answering and are followed by Settling, and
' checks read the database through Scalar's parameterised queries.
Imports System.Reflection
Imports MySql.Data.MySqlClient
' Sales side paths: withholding tax, debit notes, invoices by date and deposit transfers on Receive Payments; the
' deposit slip, currency invoice list, company refunds, tax free clients, BL transactions and container deposits.
Public Class SalesSidePathTests

    Private Shared Function Tag() As String
        ' Ticks divided by 10000 give milliseconds, and the last seven digits are kept with no
        ' prefix, so calls within the same millisecond return the same text.
        Return CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
    End Function

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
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

    Private Shared Function Member(f As Object, name As String) As Object
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p As PropertyInfo = f.GetType().GetProperty(name, flags)
        ' A property of that name wins over a field of the same name.
        Return If(p IsNot Nothing, p.GetValue(f), f.GetType().GetField(name, flags).GetValue(f))
    End Function

    ' Runs a private handler of the form as its control's event would.
    Private Shared Sub Raise(f As Form, handler As String, Optional e As EventArgs = Nothing)
        ' The handler gets the form as sender and the given arguments, or EventArgs.Empty. It runs
        ' with yes:=True inside Answering, and then Settling lets what it started finish.
        Answering(Sub() f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, If(e, EventArgs.Empty)}), yes:=True)
        Settling()
    End Sub

    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' This Pick matches any item whose displayed text contains the text and takes the first
        ' match. That lets a symbol like "W1234" or a partial account path pick an item. DoEvents
        ' runs the messages the selection change queues.
        Dim i As Integer = c.Items.Cast(Of Object).ToList().FindIndex(Function(o) c.GetItemText(o).Contains(text))
        Assert.True(i >= 0, text & " is not offered in " & combo)
        c.SelectedIndex = i
        Application.DoEvents()
    End Sub

    Private Shared Function Objects(f As Form, list As String) As IEnumerable(Of Object)
        ' The list control is used late-bound through its Objects property.
        Return CType(CType(Ctl(Of Control)(f, list), Object).Objects, IEnumerable).Cast(Of Object)()
    End Function

    ' Selects the list's object and runs the list's click handler.
    Private Shared Sub Choose(f As Form, list As String, match As Func(Of Object, Boolean), Optional handler As String = Nothing)
        Dim l As Object = Ctl(Of Control)(f, list)
        ' First fails if no object matches. By default the handler is the list name plus "_Click",
        ' e.g. lvInvoiceList_Click.
        l.SelectedObject = Objects(f, list).First(match)
        Raise(f, If(handler, list & "_Click"))
    End Sub

    ' A client, and a house BL of a master BL consigned to it; gives the house id.
    Private Shared Function House(client As String, hbl As String) As Integer
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname, clientaddress, clientcity, clientphone, clientcountry) VALUES (@p0, 'BOX 1', 'TEMA', '020', 'Ghana')", client)
        ' The master's BL is "M" plus the house BL and its container is "CN" plus it; "SBL123"
        ' gives "MSBL123", which later assertions expect.
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, ContainerNumber) VALUES (CURDATE(), @p0, @p1)", "M" & hbl, "CN" & hbl)
        Return TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", m, cl, hbl)
    End Function

    Private Shared Function Client(hse As Integer) As Integer
        Return CInt(Scalar("SELECT clientid FROM norrarix WHERE norrarixid = @p0", hse))
    End Function

    ' A currency, made the company's (Receive Payments opens in it), with its own chart (as the Accounts screen
    ' makes accounts), a bank and a billable charge.
    Private Class Books
        ''' <summary>
        ''' Field initialisers run in order, so Sym ("W" plus a tag, e.g. "W1234") exists before Cur
        ''' is made from it and Charge is named after it.
        ''' </summary>
        Public Sym As String = "W" & Tag(), Cur As Integer = TestData.Currency(Sym), Charge As String = "CLEARING " & Sym

        Public Sub New()
            ' Each triple is an account name, a type and a number; the number is passed as the
            ' procedure's first argument, then the type and the name, in this currency.
            For Each a In {({"Current Assets", "Assets", 1}), ({"Accounts Receivable", "Assets", 0}), ({"Clearing Income", "Income", 5}),
                           ({"Container Deposits", "Assets", 0})}
                Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), Cur)
            Next
            ' Receive Payments lists the withholding accounts of the currency it opens in.
            Scalar("CALL editcurrency(@p0, @p1)", Cur, Sym)
            ' The withholding account is named with the symbol so that Pick can tell it apart from
            ' other runs' withholding accounts.
            Scalar("CALL addaccount(0, 'Assets', '', @p0, 0, @p1, '', '')", "Withholding Tax " & Sym, Cur)
            ' The bank is tied to this currency's Current Assets account and its "Checking
            ' Account" item, which the refund test later pays into.
            TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) VALUES (@p0, @p1, @p2, @p3)", "BANK " & Sym, Account("Current Assets"), Item("Checking Account"), Cur)
            ' A billable charge that posts to this currency's Clearing Income; Invoice and the
            ' invoice-line tests use it by name.
            TestData.Insert("INSERT INTO charges (chargename, chargetype, freightcurrencyid, accountID, accountItemID, Billable) VALUES (@p0, 'c', @p1, @p2, @p3, 1)", Charge, Cur, Account("Clearing Income"), Item("Clearing Income"))
        End Sub

        Public Function Account(name As String) As Integer
            ' Filtering by currency picks this instance's account when earlier runs made accounts
            ' with the same names.
            Return CInt(Scalar("SELECT accountid FROM accounts WHERE accountName = @p0 AND CurrencyID = @p1", name, Cur))
        End Function

        Public Function Item(name As String) As Integer
            Return CInt(Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE ai.accountItemName = @p0 AND a.CurrencyID = @p1", name, Cur))
        End Function

        ' Debits less credits that the books hold on the item; the balance kept on it must agree.
        Public Function Net(itemName As String) As Decimal
            ' IFNULL makes an item with no lines count as 0. Every call to Net also asserts that
            ' accountItemBalance equals debits less credits.
            Dim posted As Decimal = CDec(Scalar("SELECT IFNULL(SUM(Dr - Cr), 0) FROM vwtransactionlines WHERE accountItemId = @p0", Item(itemName)))
            Assert.Equal(posted, CDec(Scalar("SELECT accountItemBalance FROM accountitems WHERE accountItemId = @p0", Item(itemName))))
            Return posted
        End Function

        ' An invoice of the house with one line of the charge, posted to the receivable; gives its id.
        Public Function Invoice(hse As Integer, amount As Decimal, Optional daysAgo As Integer = 0) As Integer
            ' INSERT ... SELECT copies the house and client ids from the house row, and the
            ' invoice date is moved back daysAgo days. If the house id matches nothing, no invoice
            ' row is written.
            Dim id As Integer = TestData.Insert("INSERT INTO clientinvoices (houseid, clientid, freightcurrencyid, invoiceamount, InvoiceType, DrAccountID, DrAccountItemID, invoicedate) SELECT norrarixid, clientid, @p1, @p2, 'INVOICE', @p3, @p4, NOW() - INTERVAL @p5 DAY FROM norrarix WHERE norrarixid = @p0", hse, Cur, amount, Account("Accounts Receivable"), Item("Accounts Receivable"), daysAgo)
            ' The number is "INV" plus the id left-padded to six digits: id 42 gives "INV000042".
            Scalar("UPDATE clientinvoices SET invoicenumber = CONCAT('INV', LPAD(@p0, 6, '0')) WHERE clientinvoiceid = @p0", id)
            ' One line of the charge, for the full amount, is added to the invoice through the
            ' procedure the screens use.
            Scalar("CALL addclientinvoicedetail((SELECT chargeid FROM charges WHERE chargename = @p1), 'c', @p2, @p3, 0, 0, @p0, 0, '')", id, Charge, hse, amount)
            Return id
        End Function
    End Class

    ' Receive Payments in the books' currency with the client ticked.
    Private Shared Function Receiving(b As Books, hse As Integer) As FreightUI.AcceptPaymentMulti
        Dim f As New FreightUI.AcceptPaymentMulti
        ' Showing the form can raise message boxes, so it runs inside Answering before the
        ' currency is picked.
        Answering(Sub() f.Show())
        Settling()
        Pick(f, "cboCurrency", b.Sym)
        Dim name As String = CStr(Scalar("SELECT clientname FROM clients WHERE ClientId = @p0", Client(hse)))
        ' The client is found by the name read back from its id. Ticking it lets the form load
        ' that client's invoices. The caller owns the form and disposes it.
        Ctl(Of ListView)(f, "lvClients").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = name).Checked = True
        Settling()
        Return f
    End Function

    <Fact>
    Public Sub ReceivePayments_WithholdingTaxCountsAsPaidOnTheInvoiceAndIsReversed()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("WHTPAYER" & t, "WBL" & t)
        Dim b As New Books
        Dim inv As Integer = b.Invoice(hse, 1000D)
        Using f As FreightUI.AcceptPaymentMulti = Receiving(b, hse)
            Choose(f, "lvInvoiceList", Function(i) CType(i, LansaVex.clientinvoice).clientinvoiceid = inv)
            Pick(f, "cboCreditAccount", "Accounts Receivable")
            Pick(f, "cboWitholdingTaxAccount", "Withholding Tax " & b.Sym)
            Ctl(Of Control)(f, "txtWHTAmount").Text = "50"
            Assert.Equal("Apply Withholding Tax", Ctl(Of LinkLabel)(f, "lnkWithholdingTax").Text)
            ' The link handler runs with arguments that carry no link.
            Raise(f, "lnkWithholdingTax_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            ' After applying 50 of tax on the 1000 invoice, the invoice shows 50 paid and the
            ' withholding item nets 50.
            Assert.Equal({50D, 50D}, {CDec(Scalar("SELECT totalamountpaid FROM clientinvoices WHERE clientinvoiceid = @p0", inv)), b.Net("Withholding Tax " & b.Sym)})
            ' The receivable is left at 1000 less 50, so 950.
            Assert.Equal(950D, b.Net("Accounts Receivable"))
            ' Choosing the invoice again makes the same link offer reversal.
            Choose(f, "lvInvoiceList", Function(i) CType(i, LansaVex.clientinvoice).clientinvoiceid = inv)
            Assert.Equal("Reverse Withholding Tax", Ctl(Of LinkLabel)(f, "lnkWithholdingTax").Text)
            Raise(f, "lnkWithholdingTax_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
        End Using
        Assert.Equal(0D, CDec(Scalar("SELECT totalamountpaid FROM clientinvoices WHERE clientinvoiceid = @p0", inv)))
        Assert.Equal({1000D, 0D}, {b.Net("Accounts Receivable"), b.Net("Withholding Tax " & b.Sym)})
    End Sub

    ' A debit note raised on two invoices (as New Debit Note raises it) lists them on Receive Payments.
    <Fact>
    Public Sub ReceivePayments_ADebitNoteClickedListsItsInvoices()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("DBPAYER" & t, "DBL" & t)
        Dim b As New Books
        ' The two invoices, 300 and 200, add up to the 500 of the note.
        Dim invs = {b.Invoice(hse, 300D), b.Invoice(hse, 200D)}
        Dim note As Integer = TestData.Insert("INSERT INTO debitnotes (debitnotedate, debitnoteamount, clientid) VALUES (CURDATE(), 500, @p0)", Client(hse))
        For Each i In invs
            ' Each invoice is attached to the note with the procedure New Debit Note uses.
            Scalar("CALL adddebitNoteInvoice(@p0, @p1)", i, note)
        Next
        Using f As FreightUI.AcceptPaymentMulti = Receiving(b, hse)
            ' Ticking the box makes the form show debit notes; the note is then picked by its id
            ' in the item text.
            Ctl(Of CheckBox)(f, "chkbxDebitNote").Checked = True
            Dim notes As ListView = Ctl(Of ListView)(f, "lvDebitNotes")
            notes.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = CStr(note)).Selected = True
            Raise(f, "lvDebitNotes_Click")
            ' Column 2 holds each invoice amount, with ".00" stripped; they must appear in this
            ' order.
            Assert.Equal({"300", "200"}, Ctl(Of ListView)(f, "lvInvoices").Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text.Replace(".00", "")))
        End Using
    End Sub

    <Fact>
    Public Sub ReceivePayments_InvoiceDatePickedListsTheOpenInvoicesRaisedByThen()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("DATEPAYER" & t, "TBL" & t)
        Dim b As New Books
        ' One invoice is dated 10 days back and another today. With the picker set to 5 days back,
        ' only the older one is due by then.
        Dim old As Integer = b.Invoice(hse, 400D, 10)
        b.Invoice(hse, 600D)
        Using f As FreightUI.AcceptPaymentMulti = Receiving(b, hse)
            Ctl(Of DateTimePicker)(f, "dtpInvoiceDate").Value = Today.AddDays(-5)
            ' Setting Value does not raise CloseUp, so the handler is run directly.
            Raise(f, "dtpInvoiceDate_CloseUp")
            Assert.Equal({old}, Objects(f, "lvInvoiceList").Cast(Of LansaVex.clientinvoice).Select(Function(i) i.clientinvoiceid))
        End Using
    End Sub

    <Fact>
    Public Sub DepositSlip_ListsTheDepositsTakenOnTheHouseBL()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("SLIPPER" & t, "SBL" & t)
        ' A 750 cash deposit taken against the house, so the slip has one row.
        TestData.Insert("INSERT INTO clientcreditpayments (clientid, norrarixid, creditamount, creditpaymode) VALUES (@p0, @p1, 750, 'CASH')", Client(hse), hse)
        Using f As New FreightUI.UIDepositSlip("SBL" & t, hse)
            Answering(Sub() f.Show())
            ' The form's non-public dsFreight dataset is read; Single fails unless the slip holds
            ' exactly the one deposit.
            Dim rows = CType(Member(f, "dsFreight"), FreightUI.dsFreight).dtDepositSlip.Rows.Cast(Of DataRow)
            Assert.Equal({"SLIPPER" & t, "750.00", "MSBL" & t}, {CStr(rows.Single()("clientname")), CDec(rows.Single()("creditamount")).ToString("0.00"), CStr(rows.Single()("billoflading"))})
        End Using
    End Sub

    ' Opened empty, the slip of a typed house BL is shown and printed: the print is logged on that house.
    <Fact>
    Public Sub DepositSlip_OpenedEmptyLogsThePrintOnTheTypedHouse()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("PRINTER" & t, "PBL" & t)
        Using f As New FreightUI.UIDepositSlip
            Answering(Sub() f.Show())
            Ctl(Of Control)(f, "txtHouseBL").Text = "PBL" & t
            ' Answering gives back no messages when the slip is shown without any box.
            Assert.Empty(Answering(Sub() Click(f, "btnReport")))
            Dim viewer As Control = Ctl(Of Control)(f, "ReportViewer1")
            ' The Print button is found by its text on the report viewer's toolbar.
            Assert.Empty(Answering(Sub() viewer.Controls.OfType(Of ToolStrip).Single().Items.Cast(Of ToolStripItem).Single(Function(i) i.Text = "Print").PerformClick()))
        End Using
        ' Exactly one tracking event is expected, logged on the house whose BL was typed.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM norrarixtracking WHERE norrarixid = @p0 AND eventname = 'CLIENT DEPOSIT RECEIPT PRINTED'", hse)))
    End Sub

    <Fact>
    Public Sub CurrencyInvoiceList_ListsThePeriodsInvoicesWithTheirCurrency()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim b As New Books
        Dim inv As Integer = b.Invoice(House("LISTED" & t, "LBL" & t), 640D)
        Using f As New FreightUI.UIInvoiceListCurrency
            Answering(Sub() f.Show())
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            Dim rows = Ctl(Of ListView)(f, "lvInvoices").Items.Cast(Of ListViewItem)
            ' Column 13 holds the invoice id. If it is missing, the message gives the object count
            ' and every row's texts.
            Assert.True(rows.Any(Function(i) i.SubItems(13).Text = CStr(inv)), Objects(f, "lvInvoiceList").Count() & " / " & String.Join("|", rows.Select(Function(i) String.Join(",", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(x) x.Text)))))
            Dim row As ListViewItem = rows.Single(Function(i) i.SubItems(13).Text = CStr(inv))
            ' The item text is the currency symbol, column 3 the client, and column 4 the master
            ' BL, "M" plus the house BL.
            Assert.Equal({b.Sym, "LISTED" & t, "MLBL" & t}, {row.Text, row.SubItems(3).Text, row.SubItems(4).Text})
        End Using
    End Sub

    ' New Invoice as BL Billing Status opens it for a house of a master: the master's house BLs are offered.
    <Fact>
    Public Sub NewInvoice_ForAMastersHouseOffersItsHouseBLs()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("BILLED" & t, "IBL" & t)
        Dim master As Integer = CInt(Scalar("SELECT oceanmasterid FROM norrarix WHERE norrarixid = @p0", hse))
        ' The form is opened with the house, the client's id and name, and the master, as BL
        ' Billing Status opens it.
        Using f As New FreightUI.frmClientInvoice(hse, Client(hse), "BILLED" & t, master)
            Answering(Sub() f.Show())
            Assert.Equal({"MIBL" & t, "BILLED" & t}, {Ctl(Of TextBox)(f, "txtMasterBillofLading").Text, Ctl(Of Control)(f, "lblClientname").Text})
            ' The first house BL offered is this house.
            Assert.Equal(hse, CType(Ctl(Of ComboBox)(f, "cboHseBL").Items(0), LansaVex.norrarix).norrarixid)
        End Using
    End Sub

    <Fact>
    Public Sub CompanyRefund_TakesTheContainerDepositBackIntoTheBank()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim b As New Books
        TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", "RLINE" & t)
        ' A 1200 deposit on the BL to the shipping line, in this currency, paid from Cash into
        ' Container Deposits. This is why Cash later nets -1200.
        Scalar("CALL addcompanydeposit(NOW(), 1200, 1, '', 's', (SELECT shippinglineid FROM shippinglines WHERE shippinglinename = @p0), @p1, 0, 0, @p2, 14, @p3, @p4, 'Cash', 'Assets', 0, 0, @p5, @p6, 'Assets', 'Container Deposits')",
               "RLINE" & t, "RBL" & t, b.Cur, b.Account("Current Assets"), b.Item("Cash"), b.Account("Container Deposits"), b.Item("Container Deposits"))
        Dim dep As Integer = CInt(Scalar("SELECT depositpaymentid FROM companydeposits WHERE billoflading = @p0", "RBL" & t))
        ' The refund is opened for that deposit id and its 1200, the BL and the shipping line.
        Using f As New FreightUI.UICompanyRefunds(dep, 1200D, "RBL" & t, "s"c, "RLINE" & t, "", False)
            Answering(Sub() f.Show())
            Pick(f, "cboCurrency", b.Sym)
            Pick(f, "cboVendor", "RLINE" & t)
            ' The refund goes into the bank's Checking Account item.
            Pick(f, "cboCashTransfer", "Current Assets : Checking Account")
            Ctl(Of Control)(f, "txtChequeNo").Text = "R" & t
            ' The save asks for confirmation, which yes:=True answers.
            Answering(Sub() Click(f, "btnAdd"), yes:=True)
        End Using
        ' Adding 0 turns the stored flag into a number, so a refunded deposit reads 1.
        Assert.Equal(1L, CLng(Scalar("SELECT refunded + 0 FROM companydeposits WHERE depositpaymentid = @p0", dep)))
        ' The 1200 moves out of Container Deposits, leaving 0, and into Checking Account, leaving
        ' 1200. Cash keeps the -1200 that paid the deposit.
        Assert.Equal({0D, 1200D, -1200D}, {b.Net("Container Deposits"), b.Net("Checking Account"), b.Net("Cash")})
    End Sub

    <Fact>
    Public Sub TaxFreeClients_AreAddedToTheListAndDeletedFromIt()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim cl As Integer = Client(House("TAXFREE" & t, "XBL" & t))
        Using f As New FreightUI.UINonInvoiceClients
            Answering(Sub() f.Show())
            ' Choose runs lvAllClients_Click after selecting the client; the context menu's first
            ' item then adds it to the tax free list.
            Choose(f, "lvAllClients", Function(c) CType(c, LansaVex.client).clientid = cl)
            Ctl(Of ContextMenuStrip)(f, "cmuAddtoList").Items(0).PerformClick()
            Assert.Contains(cl, Objects(f, "lvNotInInvoice").Cast(Of LansaVex.client).Select(Function(c) c.clientid))
            Choose(f, "lvNotInInvoice", Function(c) CType(c, LansaVex.client).clientid = cl)
            ' The delete menu's first item removes the client picked in the tax free list.
            Ctl(Of ContextMenuStrip)(f, "cmuDelete").Items(0).PerformClick()
            Assert.DoesNotContain(cl, Objects(f, "lvNotInInvoice").Cast(Of LansaVex.client).Select(Function(c) c.clientid))
        End Using
    End Sub

    ' Client Info and Transactions, a BL's transactions: its expenses, its invoices and an invoice's lines.
    <Fact>
    Public Sub BLTransactions_ShowTheHousesExpensesAndAnInvoicesLines()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("TRANSACTED" & t, "EBL" & t)
        Dim b As New Books
        Dim inv As Integer = b.Invoice(hse, 330D)
        ' A 45 expense on the house in this currency, so the BL has one expense and one invoice.
        TestData.Insert("INSERT INTO expensestransactions (houseid, BillofLading, expenseamount, expensedate, CurrencyId, TransNo) VALUES (@p0, @p1, 45, NOW(), @p2, '1')", hse, "EBL" & t, b.Cur)
        Using f As New FreightUI.UIBLTransactions(hse, "EBL" & t, "TRANSACTED" & t)
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Equal(45D, Objects(f, "lvBLExpenses").Cast(Of LansaVex.companyexpenses).Single().expenseamount)
            Assert.Equal({inv}, Objects(f, "lvInvoiceList").Cast(Of LansaVex.clientinvoice).Select(Function(i) i.clientinvoiceid))
            ' The navigator is switched to its second page before the invoice is chosen.
            CType(Ctl(Of Control)(f, "KryptonDockableNavigator1"), Object).SelectedIndex = 1
            Application.DoEvents()
            Choose(f, "lvInvoiceList", Function(i) CType(i, LansaVex.clientinvoice).clientinvoiceid = inv)
            ' The invoice Books made has a single line, of the charge.
            Assert.Equal(b.Charge, Objects(f, "lvInvoiceDetails").Cast(Of LansaVex.invoicedetail).Single().mycharge.chargename)
        End Using
    End Sub

    ' Master Expenses, Accept Deposit: the deposit is kept and set against the master's expenses when opened again.
    <Fact>
    Public Sub ContainerDeposit_FromMasterExpensesIsKeptAgainstTheMastersExpenses()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim master As Integer = CInt(Scalar("SELECT oceanmasterid FROM norrarix WHERE norrarixid = @p0", House("DEPOSITOR" & t, "CBL" & t)))
        TestData.Insert("INSERT INTO masterexpenses (masterid, masterinvoiceamount) VALUES (@p0, 1000)", master)
        ' The form is opened with the container number, "CN" plus the house BL, and the master.
        Using f As New FreightUI.frmContainerDeposit("CNCBL" & t, master)
            Answering(Sub() f.Show())
            Ctl(Of Control)(f, "txtAmountPaid").Text = "300"
            ' The messages shown on save are joined, and one of them must contain "Success".
            Assert.Contains("Success", String.Join("|", Answering(Sub() Click(f, "btnAdd"))))
        End Using
        Using f As New FreightUI.frmContainerDeposit("CNCBL" & t, master)
            Answering(Sub() f.Show())
            ' The earlier 300 is shown as already deposited, with 1000 of expenses, so 700 is due.
            Assert.Equal({"300", "1000", "700"}, {"txtPrevDeposit", "txtTotalExpenses", "txtAmountDue"}.Select(Function(c) Ctl(Of Control)(f, c).Text.Replace(".00", "")))
        End Using
    End Sub

    <Fact>
    Public Sub MasterExpensesAndCommodityInvoice_ShowTheirBottomStripInsideTheWindow()
        TestDatabase.Use()
        ' The first element is cast to Form so that the array of two different form types is an
        ' array of Form.
        For Each f As Form In {CType(New FreightUI.frmMasterExpenses, Form), New FreightUI.UICommodityInvoice}
            Using f
                Answering(Sub() f.Show())
                Dim ok As Control = Ctl(Of Control)(f, "btnFinalOK")
                ' The OK button must end within the window's client area.
                Assert.True(ok.Bottom <= f.ClientSize.Height, f.Name & ": its OK button lies below the window's edge")
                ' On the commodity invoice, the header strip must start at or below the OK
                ' button's bottom, so it does not cover the button.
                If f.Name = "UICommodityInvoice" Then Assert.True(Ctl(Of Control)(f, "KryptonHeader1").Top >= ok.Bottom, "the bottom strip covers the OK button")
            End Using
        Next
    End Sub

    ' 3rd Party Transport: the payment requested on a house BL is saved, shown again when the BL is looked up, and updated.
    <Fact>
    Public Sub ThirdPartyTransport_SavesTheRequestShowsItAgainAndUpdatesIt()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("HAULED" & t, "PBL" & t)
        ' The first pass saves 850. The second finds that request, so the button reads &Update,
        ' and updates it to 900.
        For Each amount In {"850", "900"}
            Using f As New FreightUI.UITransportPaymentRequestContainers
                Answering(Sub() f.Show())
                Ctl(Of Control)(f, "txtBL").Text = "PBL" & t
                Click(f, "btnSearch")
                Assert.Equal(If(amount = "850", "&Save", "&Update"), Ctl(Of Control)(f, "btnSave").Text)
                ' On the second pass the saved 850 and its cheque number come back when the BL is
                ' looked up.
                If amount = "900" Then Assert.Equal({"850", "Q" & t}, {CDec(Ctl(Of Control)(f, "txtAmount").Text).ToString("0"), Ctl(Of Control)(f, "txtChequeNo").Text})
                Ctl(Of Control)(f, "txtAmount").Text = amount
                Ctl(Of Control)(f, "txtChequeNo").Text = "Q" & t
                Assert.Empty(Answering(Sub() Click(f, "btnSave")))
                ' Once saved, the same button offers an update.
                Assert.Equal("&Update", Ctl(Of Control)(f, "btnSave").Text)
            End Using
        Next
        Assert.Equal(900D, CDec(Scalar("SELECT PaymentAmount FROM transportrequestpayments WHERE norrarixID = @p0", hse)))
        Using f As New FreightUI.UITransportPaymentRequestRpt(hse, "PBL" & t)
            Answering(Sub() f.Show())
            ' The report's non-public dsReports must hold one row, for this house's request.
            Dim row As DataRow = CType(Member(f, "dsReports"), FreightUI.dsReports).dtTransportPaymentRequest.Rows.Cast(Of DataRow).Single()
            Assert.Equal({"HAULED" & t, "900"}, {CStr(row("ClientName")), CDec(row("PaymentAmount")).ToString("0")})
        End Using
    End Sub

    ' 3rd Party Transport, Trucks & Containers form: the third party truck ticked with its trips is kept with the request.
    <Fact>
    Public Sub ThirdPartyTransportTrucks_KeepsTheTickedTruckWithItsTrips()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("TRUCKED" & t, "KTB" & t)
        Dim truck As Integer = TestData.Insert("INSERT INTO outsidetrucks (registrationNo) VALUES (@p0)", "GT" & t)
        ' The truck's row is found by id in column 2. It is looked up afresh each time because a
        ' search refills the list.
        Dim row = Function(f As Form) Ctl(Of ListView)(f, "lvOutsideTrucks").Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = CStr(truck))
        Using f As New FreightUI.UITransportPaymentRequest
            Answering(Sub() f.Show())
            Ctl(Of Control)(f, "txtBL").Text = "KTB" & t
            Answering(Sub() Click(f, "btnSearch"))
            row(f).Checked = True
            ' The item text holds the number of trips.
            row(f).Text = "3"
            Ctl(Of Control)(f, "txtAmount").Text = "400"
            Ctl(Of Control)(f, "txtChequeNo").Text = "K" & t
            Assert.Contains("Saved", String.Join("|", Answering(Sub() Click(f, "btnSave"))))
            Ctl(Of Control)(f, "txtBL").Text = "KTB" & t
            Answering(Sub() Click(f, "btnSearch"))
            ' After saving and searching again, the truck is still ticked and keeps its 3 trips.
            Assert.Equal({True, "3"}, {CObj(row(f).Checked), row(f).Text})
        End Using
        Assert.Equal(400D, CDec(Scalar("SELECT PaymentAmount FROM transportrequestpayments WHERE norrarixID = @p0", hse)))
    End Sub
    ' Commodity invoice lines: each add overload sends the parameters its procedure takes, so each saves its line; the
    ' one the Commodity Invoice screen calls keeps the rate and quantity.
    <Fact>
    Public Sub CommodityInvoiceLines_EachAddOverloadSavesItsLine()
        TestDatabase.Use()
        Dim b As New Books
        Dim hse As Integer = House("COMMODITY" & Tag(), "KBL" & Tag())
        Dim inv As Integer = b.Invoice(hse, 10D)
        Dim ch As New LansaVex.charge(CInt(Scalar("SELECT chargeid FROM charges WHERE chargename = @p0", b.Charge)), b.Charge, "c", 0, 7.5D, Nothing, 0, New LansaVex.taxtable(0))
        ' A detail of amount 20 on the invoice, using the charge built with a rate of 7.5.
        Dim d As New LansaVex.commodityinvoicedetail(0, 20D, 0, 0, New LansaVex.commodityinvoice(inv), ch, 0)
        Dim saved As New List(Of Boolean)
        ' The three overloads are called in turn: plain, with the house, and with a quantity of 3
        ' and the client.
        Assert.Empty(Answering(Sub() saved.AddRange({d.addclientinvoicedetail(), d.addclientinvoicedetail1(hse), d.addclientinvoicedetail(3, Client(hse))})))
        Assert.Equal({True, True, True}, saved)
        ' Filtering on amount 20 skips the invoice's own 10 line. By id: no house, quantity 1,
        ' rate 0; the house, quantity 1, rate 0; no house, quantity 3, rate 7.50.
        Assert.Equal("0 1.00 0.00|" & hse & " 1.00 0.00|0 3.00 7.50", Scalar("SELECT GROUP_CONCAT(CONCAT_WS(' ', houseid, Qty, ChargeRate) ORDER BY invoicedetailid SEPARATOR '|') FROM clientinvoicedetails WHERE invoiceid = @p0 AND chargeamount = 20", inv))
    End Sub

    ' An invoice line added without a house (invoicedetail's plain add) is saved with its levy.
    <Fact>
    Public Sub InvoiceLine_AddedWithoutAHouseIsSaved()
        TestDatabase.Use()
        Dim b As New Books
        Dim inv As Integer = b.Invoice(House("PLAINLINE" & Tag(), "LBL" & Tag()), 10D)
        ' A detail of 20, described as HANDLING, with a levy of 4, on an invoice Books made with a
        ' 10 line.
        Dim d As New LansaVex.invoicedetail(0, 20D, 0, 0, New LansaVex.clientinvoice(inv), New LansaVex.charge(CInt(Scalar("SELECT chargeid FROM charges WHERE chargename = @p0", b.Charge)), b.Charge, "c"), 0, "HANDLING", 4D)
        Dim saved As Boolean
        Assert.Empty(Answering(Sub() saved = d.addclientinvoicedetail()))
        Assert.True(saved)
        ' Filtering on amount 20 picks the added line and not the invoice's own 10 line.
        Assert.Equal("HANDLING 20.00 4.00", Scalar("SELECT CONCAT_WS(' ', DetailDescription, chargeamount, chargeLevy) FROM clientinvoicedetails WHERE invoiceid = @p0 AND chargeamount = 20", inv))
    End Sub
End Class
