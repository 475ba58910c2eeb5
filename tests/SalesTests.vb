' Drives the FreightUI sales screens end to end against a MySQL test database, with one xUnit fact
' per job. Each fact seeds rows through TestData and Scalar, opens a form, and works its controls
' by name through Ctl, Click, Pick, Row, Raise and ClickRow. It then checks the stored rows or the
' ledger. The nested Books class gives a fact its own currency with accounts, a bank and a charge,
' so Net sums only that fact's postings. Names and BLs carry a Tag suffix so that lookups by text
' find this fact's rows, not rows from earlier runs.
Imports System.Reflection
Imports MySql.Data.MySqlClient
' Sales jobs: customers, invoices, debit notes, discounts, other income, payments, deposits,
' refunds, container deposits and BL billing, each driven through its screen.
Public Class SalesTests

    ''' <summary>
    ''' Gives the current time in whole milliseconds (Ticks counts 100 ns units, hence \ 10000), cut
    ''' to its last seven digits. For example, Ticks 12,345,678,901,234 gives 1,234,567,890 ms and
    ''' the tag "4567890". Tags repeat every 10,000 seconds, and two calls in the same millisecond
    ''' return the same text, so a suffix differs only between calls at least a millisecond apart.
    ''' </summary>
    Private Shared Function Tag() As String
        Return CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
    End Function

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    ' AddWithValue takes the parameter type from the .NET value, so a Decimal
                    ' binds as a decimal and a String as text.
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' A member of the form that is no control (data sets, fields).
    Private Shared Function Member(f As Object, name As String) As Object
        ' Looks the name up on the form's runtime type among public and non-public instance
        ' members, trying a property first and a field only when no property has that name. A name
        ' that is neither makes GetField return Nothing, so the call fails with a
        ' NullReferenceException instead of returning Nothing.
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p As PropertyInfo = f.GetType().GetProperty(name, flags)
        Return If(p IsNot Nothing, p.GetValue(f), f.GetType().GetField(name, flags).GetValue(f))
    End Function

    ' Runs a private handler of the form as the control's event would (double-clicks, link clicks).
    Private Shared Sub Raise(f As Form, handler As String)
        ' The form is passed as sender, with EventArgs.Empty. Only non-public instance methods are
        ' searched, so a handler name that is misspelt or public yields Nothing and the Invoke
        ' fails inside the Answering call.
        Answering(Sub() f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty}))
    End Sub

    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' Finds the first item whose displayed text, as GetItemText renders it, contains the given
        ' text. The match is by substring and case-sensitive, so an earlier item that also
        ' contains the text wins. This is why the facts pass suffixed names or full labels such as
        ' "Current Assets : Cash".
        Dim i As Integer = c.Items.Cast(Of Object).ToList().FindIndex(Function(o) c.GetItemText(o).Contains(text))
        ' On no match, the failure lists every offered text, so the message shows what the combo
        ' actually held.
        Assert.True(i >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
        ' Setting SelectedIndex raises the combo's selection events at once. DoEvents then pumps
        ' queued window messages, so work posted from those events finishes before the next step
        ' reads the form.
        c.SelectedIndex = i
        Application.DoEvents()
    End Sub

    ' The row of a list whose column shows the text.
    Private Shared Function Row(f As Form, list As String, column As Integer, text As String) As ListViewItem
        Dim items = Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem)
        ' Compares the whole text of one column exactly; column 0 is the item's own text. A column
        ' beyond a row's subitems throws instead of failing the assertion. When several rows
        ' match, the first one is returned.
        Dim found As ListViewItem = items.FirstOrDefault(Function(i) i.SubItems(column).Text = text)
        Assert.True(found IsNot Nothing, text & " is not in " & list & ": " & String.Join(" | ", items.Select(Function(i) i.SubItems(column).Text)))
        Return found
    End Function

    ' A client, and a house BL of a master BL consigned to it; gives the house id.
    Private Shared Function House(client As String, hbl As String) As Integer
        ' Each call makes a new client with a fixed address, phone, country and TIN. It also makes
        ' a master BL named from the house BL: hbl "HBL123" gives master BL "MHBL123" and
        ' container "CNHBL123". The house links that master to that client, so all three rows
        ' belong to this call alone.
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname, clientaddress, clientcity, clientphone, clientcountry, TIN) VALUES (@p0, 'BOX 1', 'TEMA', '020', 'Ghana', 'C0012345678')", client)
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, ContainerNumber) VALUES (CURDATE(), @p0, @p1)", "M" & hbl, "CN" & hbl)
        Return TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", m, cl, hbl)
    End Function

    ' An invoice of the house for the amount with one line of the books' charge, saved and posted as New Invoice
    ' saves it; gives its id.
    Private Shared Function Invoice(hse As Integer, b As Books, amount As Decimal) As Integer
        ' The row is inserted from a SELECT on the house, so the client id is copied from the
        ' house's own row. The debit account and item are the books' Accounts Receivable in the
        ' books' currency.
        Dim id As Integer = TestData.Insert("INSERT INTO clientinvoices (houseid, clientid, freightcurrencyid, invoiceamount, InvoiceType, DrAccountID, DrAccountItemID) SELECT norrarixid, clientid, @p1, @p2, 'INVOICE', @p3, @p4 FROM norrarix WHERE norrarixid = @p0", hse, b.Cur, amount, b.Account("Accounts Receivable"), b.Item("Accounts Receivable"))
        ' Derives the number from the new id, padded to six digits: id 42 becomes INV000042.
        ' MySQL's LPAD cuts a longer value to six characters, so an id of seven or more digits
        ' loses its trailing digits.
        Scalar("UPDATE clientinvoices SET invoicenumber = CONCAT('INV', LPAD(@p0, 6, '0')) WHERE clientinvoiceid = @p0", id)
        ' The procedure adds the single detail line. The charge is found by the books' own charge
        ' name, and the line amount equals the invoice amount, so header and detail agree. Scalar
        ' runs it for its effect, and the result is ignored.
        Scalar("CALL addclientinvoicedetail((SELECT chargeid FROM charges WHERE chargename = @p1), 'c', @p2, @p3, 0, 0, @p0, 0, '')", id, b.Charge, hse, amount)
        Return id
    End Function

    ' A currency of its own with a chart kept in it (made as the Accounts screen makes accounts), a bank under its
    ' checking account and a billable income charge; its item balances are what the books say.
    Private Class Books
        ''' <summary>
        ''' These fields initialise in order before the constructor body runs: Sym takes a fresh
        ''' Tag, Cur is a currency made under that symbol, and Charge is named after it. Each Books
        ''' therefore calls Tag again, so its symbol can differ from the tag its fact took.
        ''' </summary>
        Public Sym As String = "S" & Tag(), Cur As Integer = TestData.Currency(Sym), Charge As String = "HANDLING " & Sym

        Public Sub New()
            ' Each entry holds a name, an account type and a number, passed to addaccount as
            ' number, type, name and the books' currency. Later lookups by name rely on these
            ' accounts and their items existing under this currency, including items named Cash
            ' and Checking Account under Current Assets.
            For Each a In {({"Current Assets", "Assets", 1}), ({"Accounts Receivable", "Assets", 0}), ({"Clearing Income", "Income", 5}),
                           ({"Customer Deposits", "Liability", 3}), ({"Discount Allowed", "Expense", 6}), ({"Other Income", "Income", 5}),
                           ({"Container Deposits", "Assets", 0})}
                Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), Cur)
            Next
            ' The bank is tied to the Current Assets account and its Checking Account item in the
            ' books' currency, so it is offered only for this fact's currency.
            TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) VALUES (@p0, @p1, @p2, @p3)", "BANK " & Sym, Account("Current Assets"), Item("Checking Account"), Cur)
            ' The charge is billable, of type 'c', priced in the books' currency, and tied to the
            ' Clearing Income account and item. A saved invoice of it is expected to leave
            ' Clearing Income with a negative net equal to its amount.
            TestData.Insert("INSERT INTO charges (chargename, chargetype, freightcurrencyid, accountID, accountItemID, Billable) VALUES (@p0, 'c', @p1, @p2, @p3, 1)", Charge, Cur, Account("Clearing Income"), Item("Clearing Income"))
        End Sub

        Public Function Account(name As String) As Integer
            ' Every Books makes the same account names, so the name alone is not unique; the
            ' currency filter picks this books' account. A name with no account returns no row,
            ' ExecuteScalar returns Nothing, and CInt turns that into 0.
            Return CInt(Scalar("SELECT accountid FROM accounts WHERE accountName = @p0 AND CurrencyID = @p1", name, Cur))
        End Function

        Public Function Item(name As String) As Integer
            ' Items are matched through their parent account's currency for the same reason, since
            ' every Books creates items with the same names.
            Return CInt(Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE ai.accountItemName = @p0 AND a.CurrencyID = @p1", name, Cur))
        End Function

        ' Debits less credits that the books hold on the item; the balance kept on it must agree.
        Public Function Net(itemName As String) As Decimal
            ' Sums debit less credit over all the item's transaction lines, and IFNULL turns an
            ' item with no lines into 0 instead of NULL. A debit of 1000 on a receivable gives
            ' 1000, and a credit of 1000 on income gives -1000.
            Dim posted As Decimal = CDec(Scalar("SELECT IFNULL(SUM(Dr - Cr), 0) FROM vwtransactionlines WHERE accountItemId = @p0", Item(itemName)))
            ' Checks that the stored balance equals the posted lines, so every Net call also
            ' proves the screen kept accountItemBalance in step with its postings.
            Assert.Equal(posted, CDec(Scalar("SELECT accountItemBalance FROM accountitems WHERE accountItemId = @p0", Item(itemName))))
            Return posted
        End Function
    End Class

    <Fact>
    Public Sub NewInvoice_StoresItsLinesWithTheirChargeAndListsTheInvoice()
        ' Every fact starts by pointing at the test database before any helper opens a connection.
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("INVCLIENT" & t, "HBL" & t)
        Dim b As New Books
        ' Two tax tables are created: one in the books' currency and one in a second currency made
        ' under another symbol. The filter check below therefore has a table it must leave out.
        Dim vat As Integer = TestData.Insert("INSERT INTO taxtables (TaxTableName, CurrencyId) VALUES (@p0, @p1)", "VAT " & b.Sym, b.Cur)
        TestData.Insert("INSERT INTO taxtables (TaxTableName, CurrencyId) VALUES (@p0, @p1)", "VAT T" & t, TestData.Currency("T" & t))
        Using f As New FreightUI.frmClientInvoice
            f.Show()
            Settling()
            Click(f, "btnNewCustomers")
            ' Column 1 of the customer list holds the house BL. The click and double-click
            ' handlers then run in the order a user's clicks would raise them.
            Row(f, "lvCustomers", 1, "HBL" & t).Selected = True
            Raise(f, "lvCustomers_Click")
            Raise(f, "lvCustomers_DoubleClick")
            Pick(f, "cboCurrency", b.Sym)
            ' Only the invoice currency's tax tables are offered.
            Assert.Equal({vat}, CType(Ctl(Of ComboBox)(f, "cboTaxTable").DataSource, Collections.ArrayList).Cast(Of LansaVex.taxtable).Select(Function(x) x.taxTableID))
            Pick(f, "cboAccountsReceivable", "Accounts Receivable")
            ' The same button is clicked both before and after the charge and amount are filled
            ' in.
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", b.Charge)
            Ctl(Of Control)(f, "txtAmount").Text = "1000"
            Click(f, "btnAdd")
            ' The stored rows are read only after End Using disposes the form.
            Answering(Sub() Click(f, "btnFinalOK"))
        End Using
        ' Joining on both charge id and charge type counts only lines whose charge row matches. A
        ' total of 1000 therefore shows the line was stored with the picked charge.
        Assert.Equal(1000D, CDec(Scalar("SELECT SUM(d.chargeamount) FROM clientinvoicedetails d INNER JOIN charges c ON c.chargeid = d.chargeid AND c.chargetype = d.chargetype WHERE d.houseid = @p0", hse)))
        ' The receivable is debited 1000 and Clearing Income is credited 1000, so the saved
        ' invoice posted both sides.
        Assert.Equal(1000D, b.Net("Accounts Receivable"))
        Assert.Equal(-1000D, b.Net("Clearing Income"))
    End Sub

    <Fact>
    Public Sub NewInvoice_ShowsItsBottomStripInsideTheWindow()
        TestDatabase.Use()
        Using f As New FreightUI.frmClientInvoice
            f.Show()
            Settling()
            For Each c As String In {"cboAccountsReceivable", "btnFinalOK", "btnExit"}
                ' Integer division binds before addition, so this tests the control's vertical
                ' midpoint: Top 500 with Height 30 gives 515, which must be below the client
                ' area's height. A control that is half or more below the edge fails.
                Assert.True(Ctl(Of Control)(f, c).Top + Ctl(Of Control)(f, c).Height \ 2 < f.ClientSize.Height, c & " lies below the window's edge")
            Next
        End Using
    End Sub

    ' Opened as the ribbon's New Invoice opens it (a dialog): answering No to another invoice closes it without
    ' disposing it inside its own modal loop (which took the main window down).
    <Fact>
    Public Sub NewInvoice_AnsweredNoToAnotherClosesTheDialogWithoutDisposingIt()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("DLGCLIENT" & t, "DBL" & t)
        Dim b As New Books
        ' Not in a Using block, because the fact must see the form still undisposed after
        ' ShowDialog returns; it disposes the form itself at the end.
        Dim f As New FreightUI.frmClientInvoice
        ' ShowDialog blocks until the form closes, so the steps run from a Windows Forms timer.
        ' Its Tick runs on the UI thread inside the modal loop about 300 ms after start.
        Dim drive As New Timer With {.Interval = 300}
        AddHandler drive.Tick, Sub()
                                   ' Stopped first so the handler runs once, even if the later
                                   ' steps pump messages long enough for another tick.
                                   drive.Stop()
                                   ' Here the house is found by typing its BL and clicking OK, not
                                   ' through the customer list.
                                   Ctl(Of Control)(f, "txtMasterBillofLading").Text = "DBL" & t
                                   Click(f, "btnOK")
                                   Settling()
                                   Pick(f, "cboCurrency", b.Sym)
                                   Pick(f, "cboAccountsReceivable", "Accounts Receivable")
                                   Click(f, "btnAdd")
                                   Pick(f, "cboChargeDescription", b.Charge)
                                   Ctl(Of Control)(f, "txtAmount").Text = "700"
                                   Click(f, "btnAdd")
                                   Answering(Sub() Click(f, "btnFinalOK"))
                               End Sub
        ' Started before ShowDialog, so the tick is due as soon as the modal loop begins.
        drive.Start()
        f.ShowDialog()
        Settling()
        ' A receivable of 700 proves the invoice was saved before the dialog closed.
        Assert.Equal(700D, b.Net("Accounts Receivable"))
        Assert.False(f.Visible)
        Assert.False(f.IsDisposed, "the dialog disposed itself while closing")
        f.Dispose()
    End Sub

    <Fact>
    Public Sub QtyInvoice_StoresAnInvoiceInAnotherCurrencyWithQuantities()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("QTYCLIENT" & t, "QBL" & t)
        Dim b As New Books
        Using f As New FreightUI.frmClientInvoiceMCurrency
            f.Show()
            Settling()
            Click(f, "btnNewCustomers")
            Row(f, "lvCustomers", 1, "QBL" & t).Selected = True
            Raise(f, "lvCustomers_DoubleClick")
            Pick(f, "cboCurrency", b.Sym)
            Pick(f, "cboAccountsReceivable", "Accounts Receivable")
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", b.Charge)
            ' A rate of 200 with quantity 3.
            Ctl(Of Control)(f, "txtChargeRate").Text = "200"
            Ctl(Of Control)(f, "txtQty").Text = "3"
            Click(f, "btnAdd")
            Answering(Sub() Click(f, "btnFinalOK"))
        End Using
        ' One CONCAT checks three values: line amount 600.00 (200 × 3), quantity 3.00, and the
        ' invoice's QtyInvoice of 1. The currency filter selects the invoice saved in the books'
        ' currency.
        Assert.Equal("600.00 3.00 1", Scalar("SELECT CONCAT(d.chargeamount, ' ', d.Qty, ' ', i.QtyInvoice) FROM clientinvoicedetails d INNER JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid WHERE i.houseid = @p0 AND i.freightcurrencyid = @p1", hse, b.Cur))
        Assert.Equal(600D, b.Net("Accounts Receivable"))
    End Sub

    ' A large line on a 15% tax table keeps the cents of its tax: 3 x 411,522.63 = 1,234,567.89 is taxed 185,185.18.
    <Fact>
    Public Sub QtyInvoice_KeepsTheCentsOfTheTaxOfALargeLine()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("QTXCLIENT" & t, "QTX" & t)
        Dim b As New Books
        ' Charges without tax use tax table 1, so the VAT table must be another one.
        TestData.Insert("INSERT IGNORE INTO taxtables (TaxTableID, TaxTableName) VALUES (1, 'NO TAX')")
        Dim vat As Integer = TestData.Insert("INSERT INTO taxtables (TaxTableName, CurrencyId) VALUES (@p0, @p1)", "VAT " & b.Sym, b.Cur)
        ' The new table gets a single entry of 0.15.
        TestData.Insert("INSERT INTO taxTableEntrys (taxName, taxValue, taxTableID) VALUES ('VAT', 0.15, @p0)", vat)
        ' Makes the books' charge taxable under that table, so the line added below is taxed at
        ' 15%.
        Scalar("UPDATE charges SET taxable = 1, TaxtableID = @p0 WHERE chargename = @p1", vat, b.Charge)
        Using f As New FreightUI.frmClientInvoiceMCurrency
            f.Show()
            Settling()
            Click(f, "btnNewCustomers")
            Row(f, "lvCustomers", 1, "QTX" & t).Selected = True
            Raise(f, "lvCustomers_DoubleClick")
            Pick(f, "cboCurrency", b.Sym)
            Pick(f, "cboAccountsReceivable", "Accounts Receivable")
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", b.Charge)
            Ctl(Of Control)(f, "txtChargeRate").Text = "411522.63"
            Ctl(Of Control)(f, "txtQty").Text = "3"
            Click(f, "btnAdd")
            ' Read from the screen before saving: 1,234,567.89 × 0.15 = 185,185.1835, shown as
            ' 185185.18.
            Assert.Equal(185185.18D, CDec(Ctl(Of Control)(f, "txtInvoiceTax").Text))
            Answering(Sub() Click(f, "btnFinalOK"))
        End Using
        ' The line amount, the line tax and the invoice's total tax must all keep their cents in
        ' storage.
        Assert.Equal("1234567.89 185185.18 185185.18", Scalar("SELECT CONCAT(d.chargeamount, ' ', d.chargetax, ' ', i.totaltax) FROM clientinvoicedetails d INNER JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid WHERE i.houseid = @p0 AND i.freightcurrencyid = @p1", hse, b.Cur))
        ' The receivable takes the amount plus the tax: 1,234,567.89 + 185,185.18 = 1,419,753.07.
        Assert.Equal(1419753.07D, b.Net("Accounts Receivable"))
    End Sub

    ' A charge added again and answered Yes adds to the line already listed: 600 (qty 3) and 100 (qty 1) make 700 (qty 4),
    ' with its 2% levy taken again on 700.
    <Fact>
    Public Sub QtyInvoice_AddsAChargeAddedAgainToItsLine()
        TestDatabase.Use()
        Dim t As String = Tag()
        ' The house is made only so the customer list offers it, and its id is not kept.
        House("QADCLIENT" & t, "QAD" & t)
        Dim b As New Books
        TestData.Insert("INSERT IGNORE INTO taxtables (TaxTableID, TaxTableName) VALUES (1, 'NO TAX')")
        Dim levy As Integer = TestData.Insert("INSERT INTO taxtables (TaxTableName, CurrencyId) VALUES (@p0, @p1)", "LEVY " & b.Sym, b.Cur)
        ' The table holds one entry of 0.02 with Levy set to 1; the fact expects it to show in
        ' txtLevy, not as ordinary tax.
        TestData.Insert("INSERT INTO taxTableEntrys (taxName, taxValue, taxTableID, Levy) VALUES ('NHIL', 0.02, @p0, 1)", levy)
        Scalar("UPDATE charges SET taxable = 1, TaxtableID = @p0 WHERE chargename = @p1", levy, b.Charge)
        Using f As New FreightUI.frmClientInvoiceMCurrency
            f.Show()
            Settling()
            Click(f, "btnNewCustomers")
            Row(f, "lvCustomers", 1, "QAD" & t).Selected = True
            Raise(f, "lvCustomers_DoubleClick")
            Pick(f, "cboCurrency", b.Sym)
            ' Two lines of the same charge: 200 × 3 and then 100 × 1.
            For Each line In {({"200", "3"}), ({"100", "1"})}
                Click(f, "btnAdd")
                Pick(f, "cboChargeDescription", b.Charge)
                Ctl(Of Control)(f, "txtChargeRate").Text = line(0)
                Ctl(Of Control)(f, "txtQty").Text = line(1)
                ' Both adds are answered Yes, so the second one joins the line already listed.
                Answering(Sub() Click(f, "btnAdd"), yes:=True)
            Next
            ' Assert.Single fails unless the list holds exactly one row after both adds.
            Dim merged As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem))
            ' SubItems(3) is the line amount and SubItems(2) its quantity: 600 + 100 = 700 and 3 +
            ' 1 = 4.
            Assert.Equal({700D, 4D}, {CDec(merged.SubItems(3).Text), CDec(merged.SubItems(2).Text)})
            ' The invoice amount is 700, and 2% of 700 gives a levy of 14.
            Assert.Equal({700D, 14D}, {"txtInvoiceamount", "txtLevy"}.Select(Function(c) CDec(Ctl(Of Control)(f, c).Text)))
        End Using
    End Sub

    ' Opened on a saved shipper invoice, its lines show as lines added on the screen do: the totals add their amounts
    ' and taxes, and a line keeps its quantity and rate.
    <Fact>
    Public Sub ShipperInvoice_OpenedOnASavedInvoiceTotalsItsLines()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim sa As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", "MAERSK " & t)
        Dim charge As Integer = TestData.Insert("INSERT INTO charges (chargename, rate) VALUES (@p0, 150)", "BL FEE " & t)
        Dim inv As Integer = TestData.Insert("INSERT INTO shipperinvoices (shipperid, invoicenumber) VALUES (@p0, @p1)", sa, "SHI" & t)
        ' Two stored lines: 300 with tax 45 at rate 150 and quantity 2, and 150 with no tax at
        ' rate 150 and quantity 1.
        TestData.Insert("INSERT INTO shipperinvoicedetails (invoiceid, chargeid, chargetype, chargeamount, chargetax, ChargeRate, Qty) VALUES (@p0, @p1, 'c', 300, 45, 150, 2), (@p0, @p1, 'c', 150, 0, 150, 1)", inv, charge)
        Using f As New FreightUI.frmShipperInvoiceMCurrency(0, "SBL" & t, inv, "MAERSK", Date.Today, "SHI" & t, 0)
            ' Loading the saved invoice must show no message at all.
            Assert.Empty(Answering(Sub() f.Show()))
            ' 300 + 150 = 450 in amount, 45 + 0 = 45 in tax, and 450 + 45 = 495 in total.
            Assert.Equal({450D, 45D, 495D}, {"txtInvoiceamount", "txtInvoiceTax", "txtTotalInvoiceAmount"}.Select(Function(c) CDec(Ctl(Of Control)(f, c).Text)))
            Dim first As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items(0)
            ' The first listed row must be the quantity-2 line: rate 150 in SubItems(1) and
            ' quantity 2 in SubItems(2).
            Assert.Equal({150D, 2D}, {CDec(first.SubItems(1).Text), CDec(first.SubItems(2).Text)})
        End Using
    End Sub

    ' A line given its amount with the quantity left blank (as the screen allows) is saved with the invoice.
    <Fact>
    Public Sub ShipperInvoice_SavesALineWhoseQuantityIsLeftBlank()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim sa As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", "HAPAG " & t)
        ' The master carries the agent as its ForwardingAgentId, and the final query expects that
        ' agent as the saved invoice's shipper.
        TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, ForwardingAgentId) VALUES (CURDATE(), @p0, @p1)", "QBL" & t, sa)
        TestData.Insert("INSERT INTO charges (chargename, rate) VALUES (@p0, 150)", "SEAL FEE " & t)
        Using f As New FreightUI.frmShipperInvoiceMCurrency
            Answering(Sub() f.Show())
            Ctl(Of TextBox)(f, "txtMasterBillofLading").Text = "QBL" & t
            Answering(Sub() Click(f, "btnOK"))
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", "SEAL FEE " & t)
            ' Only the amount is typed; the quantity box is left untouched.
            Ctl(Of TextBox)(f, "txtAmount").Text = "400"
            Click(f, "btnAdd")
            ' Saving must raise no message, so a blank quantity must not be rejected.
            Assert.Empty(Answering(Sub() Click(f, "btnFinalOK")))
        End Using
        ' The invoice amount and its single line are both expected to be 400.00.
        Assert.Equal("400.00 400.00", Scalar("SELECT CONCAT(i.invoiceamount, ' ', d.chargeamount) FROM shipperinvoices i INNER JOIN shipperinvoicedetails d ON d.invoiceid = i.shipperinvoiceid WHERE i.shipperid = @p0", sa))
    End Sub

    <Fact>
    Public Sub AddClients_SavesAClientFindsItBySearchAndEditsItsNumber()
        TestDatabase.Use()
        Dim name As String = "ACME" & Tag()
        Using f As New FreightUI.AddClients
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtAddress").Text = "BOX 12"
            Ctl(Of Control)(f, "txtCity").Text = "Accra"
            Ctl(Of Control)(f, "txtPhone").Text = "0302"
            Ctl(Of Control)(f, "cboCountry").Text = "GHANA"
            Ctl(Of Control)(f, "txtTIN").Text = "TM123456789"
            ' The same btnAdd that began the entry saves it, and no message may appear.
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.True(Ctl(Of Control)(f, "txtSearcher").Enabled)
            ' Drops the first two characters, so "ACME1234567" searches for "ME1234567". The
            ' search must match inside names, not only at their start, and exactly one client is
            ' expected.
            Ctl(Of Control)(f, "txtSearcher").Text = name.Substring(2)
            Dim list As ListView = Ctl(Of ListView)(f, "lvClientList")
            Assert.Equal({name}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
            list.Items(0).Selected = True
            Raise(f, "lvClientList_Click")
            Settling()
            ' Pressed again on the loaded client; the label shows the first save as a save and
            ' this one as an update.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtClientnumber").Text = "c77"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Update Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
        End Using
        ' Typed as "c77" but read back as "C77", so the number is stored in upper case.
        Assert.Equal("C77", Scalar("SELECT clientnumber FROM clients WHERE clientname = @p0", name))
    End Sub

    <Fact>
    Public Sub UIClientList_ListsClientsByTypeAndByClearedPeriod()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("LISTED" & t, "LBL" & t)
        ' Marks the house as delivered today, which is the date the period filter works on.
        TestData.Insert("INSERT INTO trackingrelease (norrarixid, datedelivered) VALUES (@p0, CURDATE())", hse)
        Using f As New FreightUI.UIClientList
            Answering(Sub() f.Show())
            ' The table is read once and reused after each refresh, so the fact relies on the form
            ' refilling this same table instead of replacing it.
            Dim clients As DataTable = CType(Member(f, "DsReports"), FreightUI.dsReports).dtClients
            Assert.Contains("LISTED" & t, clients.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("clientname"))))
            ' A period from tomorrow to the day after excludes today's delivery; moving the start
            ' back to today brings the client back.
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = Date.Today.AddDays(1)
            Ctl(Of DateTimePicker)(f, "dtpto").Value = Date.Today.AddDays(2)
            Click(f, "btnRefresh")
            Assert.DoesNotContain("LISTED" & t, clients.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("clientname"))))
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = Date.Today
            Click(f, "btnRefresh")
            Assert.Contains("LISTED" & t, clients.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("clientname"))))
        End Using
    End Sub

    <Fact>
    Public Sub UIMergeClients_MovesTheDuplicatesBLsToTheKeptClient()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("DUPE" & t, "DBL" & t)
        ' The house's starting client, which the merge must remove.
        Dim dupe As Integer = CInt(Scalar("SELECT clientid FROM norrarix WHERE norrarixid = @p0", hse))
        Dim keep As Integer = TestData.Insert("INSERT INTO clients (clientname, TIN) VALUES (@p0, 'TM987654321')", "KEEP" & t)
        Using f As New FreightUI.UIMergeClients
            Answering(Sub() f.Show())
            ' A keep ticked and unticked again leaves no client to merge into.
            Row(f, "lvKeepClient", 0, "KEEP" & t).Checked = True
            Row(f, "lvKeepClient", 0, "KEEP" & t).Checked = False
            Row(f, "lvMerge", 0, "DUPE" & t).Checked = True
            ' The keep-client warning must be among the texts answered, and the house still keeps
            ' its first client below.
            Assert.Contains("Merge clients: Select one client to keep.", Answering(Sub() Click(f, "Button1"), yes:=True))
            Assert.Equal(dupe, CInt(Scalar("SELECT clientid FROM norrarix WHERE norrarixid = @p0", hse)))
            Row(f, "lvKeepClient", 0, "KEEP" & t).Checked = True
            Row(f, "lvMerge", 0, "DUPE" & t).Checked = True
            ' With a keep client ticked, the merge answers exactly two messages.
            Assert.Equal(2, Answering(Sub() Click(f, "Button1"), yes:=True).Count)
            Assert.DoesNotContain("DUPE" & t, Ctl(Of ListView)(f, "lvMerge").Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        End Using
        ' The house now belongs to the kept client, and the duplicate client row is gone.
        Assert.Equal(keep, CInt(Scalar("SELECT clientid FROM norrarix WHERE norrarixid = @p0", hse)))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM clients WHERE clientid = @p0", dupe)))
    End Sub

    <Fact>
    Public Sub UINewDebitNote_GroupsTheTickedInvoicesAndTheListShowsTheNote()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("DEBTOR" & t, "NBL" & t)
        Dim b As New Books
        ' Two invoices of the same client, for 300 and 200.
        Invoice(hse, b, 300D)
        Invoice(hse, b, 200D)
        Using f As New FreightUI.UINewDebitNote
            Answering(Sub() f.Show())
            Pick(f, "cboClient", "DEBTOR" & t)
            Dim invoices As ListView = Ctl(Of ListView)(f, "lvInvoices")
            ' Exactly the two invoices made here are listed for this client.
            Assert.Equal(2, invoices.Items.Count)
            ' An invoice ticked and unticked again leaves nothing to put on a debit note.
            invoices.Items(0).Checked = True
            invoices.Items(0).Checked = False
            Answering(Sub() Click(f, "btnDebitNote"))
            ' The join through norrarix finds notes of the house's client, and there must be none.
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM debitnotes d JOIN norrarix n ON n.clientid = d.clientid WHERE n.norrarixid = @p0", hse)))
            For Each i As ListViewItem In invoices.Items
                i.Checked = True
            Next
            ' Removing ".00" accepts either "500" or "500.00" as the total of 300 + 200.
            Assert.Equal("500", Ctl(Of Label)(f, "lblTotalAmount").Text.Replace(".00", ""))
            Assert.Empty(Answering(Sub() Click(f, "btnDebitNote")))
            ' Invoices put on the note drop out of the list.
            Assert.Empty(invoices.Items)
        End Using
        Using f As New FreightUI.UIClientDebitNote
            Answering(Sub() f.Show())
            Pick(f, "cboClient", "DEBTOR" & t)
            ' Single requires exactly one note for the client.
            Dim note As ListViewItem = Ctl(Of ListView)(f, "lvDebitNotes").Items.Cast(Of ListViewItem).Single()
            ' Column 3 of the note holds its total, 500.
            Assert.Equal(500D, CDec(note.SubItems(3).Text))
            note.Selected = True
            Raise(f, "lvDebitNotes_Click")
            ' Two detail rows, one per invoice on the note.
            Assert.Equal(2, CType(Member(f, "dsInvoiceDetail"), FreightUI.dsInvoiceDetail).dtClientDebitNote.Rows.Count)
        End Using
    End Sub

    ' Apply Credit Note, as Invoice List opens it for a stored invoice: the revenue account picked before the receivable
    ' stays the note's debit account.
    <Fact>
    Public Sub UICreditNote_KeepsTheRevenueAccountPickedBeforeTheReceivable()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("CREDITED" & t, "CNB" & t)
        Dim b As New Books
        Dim inv As Integer = Invoice(hse, b, 600D)
        Using f As New FreightUI.UICreditNote(hse, "CNB" & t, inv, "CREDITED" & t, Today, CStr(Scalar("SELECT invoicenumber FROM clientinvoices WHERE clientinvoiceid = @p0", inv)),
                                              CInt(Scalar("SELECT clientid FROM norrarix WHERE norrarixid = @p0", hse)), b.Sym)
            Answering(Sub() f.Show())
            Dim income As ComboBox = Ctl(Of ComboBox)(f, "cboDepositAccount")
            ' Selected by item id rather than by text, so exactly the books' Clearing Income item
            ' is chosen however it is displayed.
            income.SelectedItem = income.Items.Cast(Of accountItem).First(Function(a) a.AccountItemId = b.Item("Clearing Income"))
            Pick(f, "cboAccountsReceivable", "Accounts Receivable")
            Ctl(Of Control)(f, "txtAmount").Text = "100"
            ' The save is answered Yes.
            Answering(Sub() Click(f, "btnFinalOK"), yes:=True)
        End Using
        ' The debit account comes first and the credit account second; 100 is the note's amount.
        Assert.Equal(b.Account("Clearing Income") & " " & b.Account("Accounts Receivable"), CStr(Scalar("SELECT CONCAT(DrAccountID, ' ', CrAccountID) FROM creditnotes WHERE invoiceid = @p0 AND amount = 100", inv)))
    End Sub

    ' Receives an amount against the invoice on Receive Payments as a user does: the client ticked, the invoice
    ' clicked, paid into cash from the receivable.
    Private Shared Sub Receive(b As Books, client As String, invoice As Integer, amount As String)
        Using f As New FreightUI.AcceptPaymentMulti
            Answering(Sub() f.Show())
            Settling()
            Pick(f, "cboCurrency", b.Sym)
            ' The client's row is checked by its name in column 0, and the form settles before the
            ' invoice list is read.
            Row(f, "lvClients", 0, client).Checked = True
            Settling()
            ' Held as Object, so SelectedObject and Objects are reached by late binding on the
            ' list.
            Dim list As Object = Ctl(Of Control)(f, "lvInvoiceList")
            ' Single throws unless exactly one listed invoice has the id.
            list.SelectedObject = CType(list.Objects, IEnumerable).Cast(Of clientinvoice).Single(Function(i) i.clientinvoiceid = invoice)
            Raise(f, "lvInvoiceList_Click")
            Settling()
            ' Cash is the account paid into and Accounts Receivable the account credited.
            Pick(f, "cboCashTransfer", "Current Assets : Cash")
            Pick(f, "cboCreditAccount", "Accounts Receivable")
            Ctl(Of Control)(f, "txtAmountPaid").Text = amount
            Answering(Sub() Click(f, "btnAdd"), yes:=True)
        End Using
    End Sub

    <Fact>
    Public Sub ReceivePayments_TakesAPartAndThenAFullPaymentAndTheBalancesFollow()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("PAYER" & t, "PBL" & t)
        Dim b As New Books
        Dim inv As Integer = Invoice(hse, b, 1000D)
        ' After a payment of 400 on 1000, the invoice shows 400 paid, the receivable 600 and cash
        ' 400.
        Receive(b, "PAYER" & t, inv, "400")
        Assert.Equal(400D, CDec(Scalar("SELECT totalamountpaid FROM clientinvoices WHERE clientinvoiceid = @p0", inv)))
        Assert.Equal({600D, 400D}, {b.Net("Accounts Receivable"), b.Net("Cash")})
        ' A second payment of 600 clears the receivable and brings cash to 1000.
        Receive(b, "PAYER" & t, inv, "600")
        Assert.Equal({0D, 1000D}, {b.Net("Accounts Receivable"), b.Net("Cash")})
        ' Each payment is stored as its own row.
        Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM clientpayments WHERE invoiceid = @p0", inv)))
        Using f As New FreightUI.UIPaymentList
            Answering(Sub() f.Show())
            Dim paid = CType(CType(Ctl(Of Control)(f, "lvInvoiceList"), Object).Objects, IEnumerable).Cast(Of clientpaymentmade).Where(Function(p) p.invoice.clientinvoiceid = inv)
            ' Sorted, so the check does not depend on the list's order.
            Assert.Equal({400D, 600D}, paid.Select(Function(p) p.amountpaid).OrderBy(Function(a) a))
        End Using
    End Sub

    ' AcceptPayment as BL Billing Status opens it for a BL: its client list and cash account take a payment.
    <Fact>
    Public Sub AcceptPayment_FromBLBillingStatusTakesAPaymentOnTheBLsInvoice()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("RFBPAYER" & t, "RBL" & t)
        Dim b As New Books
        Dim inv As Integer = Invoice(hse, b, 800D)
        Using f As New FreightUI.AcceptPayment(CInt(Scalar("SELECT clientid FROM norrarix WHERE norrarixid = @p0", hse)), "RFBPAYER" & t, hse, "RFB")
            Answering(Sub() f.Show())
            Settling()
            Pick(f, "cboCurrency", b.Sym)
            Row(f, "lvClients", 0, "RFBPAYER" & t).Checked = True
            Settling()
            Dim list As Object = Ctl(Of Control)(f, "lvInvoiceList")
            list.SelectedObject = CType(list.Objects, IEnumerable).Cast(Of clientinvoice).Single(Function(i) i.clientinvoiceid = inv)
            Raise(f, "lvInvoiceList_Click")
            Settling()
            Pick(f, "cboCashTransfer", "Current Assets : Cash")
            Pick(f, "cboCreditAccount", "Accounts Receivable")
            Ctl(Of Control)(f, "txtAmountPaid").Text = "300"
            ' Setting Text raises no KeyUp, so the handler is invoked directly with a key, as
            ' typing would raise it.
            f.GetType().GetMethod("txtAmountPaid_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, New KeyEventArgs(Keys.D0)})
            Answering(Sub() Click(f, "btnAdd"), yes:=True)
        End Using
        ' 800 - 300 leaves 500 on the receivable, and cash holds 300.
        Assert.Equal({500D, 300D}, {b.Net("Accounts Receivable"), b.Net("Cash")})
    End Sub

    ' Dash Board (BL Tracking): an invoice less its receipt shows unpaid, and the invoice's charge in the year's revenue.
    <Fact>
    Public Sub DashBoard_ShowsWhatTheInvoicesLessTheirReceiptsLeaveUnpaid()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim b As New Books
        ' An invoice of 900 with 400 received against it.
        Dim inv As Integer = Invoice(House("DASHED" & t, "DSH" & t), b, 900D)
        Receive(b, "DASHED" & t, inv, "400")
        Using f As New FreightUI.UIAccountingDashboard
            Answering(Sub() f.Show())
            Settling()
            Dim unpaid As DataTable = CType(Member(f, "dsAccountingData"), FreightUI.dsAccountingData).dtUnpaidInvoices
            ' Picks the row of the books' symbol: 900 - 400 = 500 in AmtNotDue.
            Assert.Equal(500D, CDec(unpaid.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("CurrencySymbol")) = b.Sym)("AmtNotDue")))
            Dim revenue = CType(CType(Ctl(Of Control)(f, "lvYearlyRevenue"), Object).Objects, IEnumerable).Cast(Of charge)
            ' The yearly revenue entries of the books' charge add up to the invoice's 900.
            Assert.Equal(900D, revenue.Where(Function(c) c.chargename = b.Charge).Sum(Function(c) c.chargeRate))
        End Using
    End Sub

    <Fact>
    Public Sub ClientDeposit_IsTakenOnABLListedAndPartlyRefunded()
        TestDatabase.Use()
        Dim t As String = Tag()
        House("DEPOSITOR" & t, "CBL" & t)
        Dim b As New Books
        Using f As New FreightUI.AcceptPaymentMulti
            ' Ticked before Show, so the form's load already sees the box checked.
            Ctl(Of CheckBox)(f, "chkboxDeposit").Checked = True
            Answering(Sub() f.Show())
            Settling()
            Pick(f, "cboCurrency", b.Sym)
            ' A deposit is taken on a house BL typed in, with no invoice picked.
            Ctl(Of Control)(f, "txtHouseBL").Text = "CBL" & t
            Pick(f, "cboCashTransfer", "Current Assets : Cash")
            Pick(f, "cboDepositAccount", "Customer Deposits")
            Ctl(Of Control)(f, "txtAmountPaid").Text = "500"
            Answering(Sub() Click(f, "btnAdd"), yes:=True)
        End Using
        Using f As New FreightUI.UIDepositList
            Answering(Sub() f.Show())
            ' In the deposit list, column 4 holds the house BL and column 6 the amount.
            Assert.Equal("500", Row(f, "lvPaymentList", 4, "CBL" & t).SubItems(6).Text.Replace(".00", ""))
        End Using
        ' Cash is debited 500 and Customer Deposits credited 500.
        Assert.Equal({500D, -500D}, {b.Net("Cash"), b.Net("Customer Deposits")})
        Using f As New FreightUI.ClientRefunds
            Answering(Sub() f.Show())
            Pick(f, "cboCurrency", b.Sym)
            ' In the credits list, the house BL is in column 1.
            Row(f, "lvCredits", 1, "CBL" & t).Selected = True
            Raise(f, "lvCredits_Click")
            Pick(f, "cboCashTransfer", "Current Assets : Cash")
            Ctl(Of Control)(f, "txtAmountPaid").Text = "200"
            Answering(Sub() Click(f, "btnAdd"), yes:=True)
            ' 500 - 200 = 300 remains in column 3.
            Assert.Equal(300D, CDec(Row(f, "lvCredits", 1, "CBL" & t).SubItems(3).Text))
        End Using
        ' The refund of 200 is reversed on both items: 500 - 200 = 300.
        Assert.Equal({300D, -300D}, {b.Net("Cash"), b.Net("Customer Deposits")})
    End Sub

    ' Deposit list: a deposit is clicked, then the list is refreshed or the selection cleared (a click in the list's empty
    ' space); Delete turns off, so the deposit is not deleted while no row is selected, and is once its row is clicked.
    <Fact>
    Public Sub DepositList_DeleteTurnsOffWhenNoRowIsSelected()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("DEPOSITED" & t, "DBL" & t)
        ' The deposit is stored directly, so the list shows it when it loads.
        Dim id As Integer = TestData.Insert("INSERT INTO clientcreditpayments (clientid, norrarixid, creditamount, creditpaymode) SELECT clientid, norrarixid, 250, 'CASH' FROM norrarix WHERE norrarixid = @p0", hse)
        Using f As New FreightUI.UIDepositList
            Answering(Sub() f.Show())
            Dim lv As ListView = Ctl(Of ListView)(f, "lvPaymentList")
            ' The toolbar item is no control, so it is reached through Member.
            Dim delete As ToolStripItem = CType(Member(f, "tsDeleteDeposit"), ToolStripItem)
            ' A user can press Delete only while it is enabled.
            Dim pressAfter = Sub(unselect As Action)
                                 ' Each press first selects the deposit's row and pumps messages,
                                 ' so the selection events have run.
                                 Row(f, "lvPaymentList", 4, "DBL" & t).Selected = True
                                 Application.DoEvents()
                                 unselect()
                                 Application.DoEvents()
                                 ' Skips the press when Delete is off, as a user cannot click a
                                 ' disabled item.
                                 If delete.Enabled Then Answering(Sub() delete.PerformClick(), yes:=True)
                             End Sub
            pressAfter(Sub() Click(f, "btnRefresh"))
            pressAfter(Sub() lv.SelectedItems.Clear())
            ' After both refresh and cleared selection, the deposit must still exist.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM clientcreditpayments WHERE creditpaymentid = @p0", id)))
            ' An empty step leaves the row selected, so Delete stays on and removes the deposit.
            pressAfter(Sub()
                       End Sub)
        End Using
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM clientcreditpayments WHERE creditpaymentid = @p0", id)))
    End Sub

    ' Clicks the row of an ObjectListView that holds the object matching pick.
    Private Shared Sub ClickRow(f As Form, list As String, handler As String, pick As Func(Of Object, Boolean))
        Dim lv As Object = Ctl(Of Control)(f, list)
        ' First throws if no listed object matches, before the handler runs.
        lv.SelectedObject = CType(lv.Objects, IEnumerable).Cast(Of Object)().First(pick)
        Raise(f, handler)
        Settling()
    End Sub

    <Fact>
    Public Sub Discount_LowersTheInvoiceDueAndPostsToTheDiscountAccount()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim b As New Books
        ' The discounted client's invoice is 1000, and a second client's invoice of 400 is in the
        ' same currency.
        Dim inv As Integer = Invoice(House("DISCOUNTED" & t, "DSBL" & t), b, 1000D)
        Invoice(House("SECONDCLIENT" & t, "DSBS" & t), b, 400D)
        Using f As New FreightUI.UIClientDiscounts
            Answering(Sub() f.Show())
            Pick(f, "cboCurrency", b.Sym)
            Pick(f, "cboClient", "DISCOUNTED" & t)
            ClickRow(f, "lvInvoiceDetails", "lvInvoiceDetails_Click", Function(o) CType(o, clientinvoice).clientinvoiceid = inv)
            Pick(f, "cboDiscountAccount", "Discount Allowed")
            Pick(f, "cboAccountsReceivable", "Accounts Receivable")
            ' 1500 is more than the 1000 due, so this must be refused.
            Ctl(Of Control)(f, "txtAmountPaid").Text = "1500"
            ' Exactly this one message, and nothing saved.
            Assert.Equal({"Check Amount: Discount cannot be greater than amount due"}, Answering(Sub() Click(f, "btnAdd")))
            Ctl(Of Control)(f, "txtAmountPaid").Text = "100"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Dim open = CType(CType(Ctl(Of Control)(f, "lvInvoiceDetails"), Object).Objects, IEnumerable).Cast(Of clientinvoice)
            ' 1000 - 100 = 900 due, read from the property named amoundue.
            Assert.Equal(900D, open.Single(Function(i) i.clientinvoiceid = inv).amoundue)
            ' An invoice picked before the client is changed gets no discount under the new client.
            ClickRow(f, "lvInvoiceDetails", "lvInvoiceDetails_Click", Function(o) CType(o, clientinvoice).clientinvoiceid = inv)
            Pick(f, "cboClient", "SECONDCLIENT" & t)
            Ctl(Of Control)(f, "txtAmountPaid").Text = "50"
            ' The outcome is checked in the database below, not here.
            Answering(Sub() Click(f, "btnAdd"))
        End Using
        ' No discount may be stored under a client other than the invoice's own.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM clientdiscounts d JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid WHERE d.invoiceid = @p0 AND d.clientid <> i.clientid", inv)))
        ' 1000 + 400 - 100 = 1300 on the receivable and 100 on Discount Allowed, so the 50 after
        ' the client change posted nothing.
        Assert.Equal({1300D, 100D}, {b.Net("Accounts Receivable"), b.Net("Discount Allowed")})
    End Sub

    <Fact>
    Public Sub OtherIncome_IsSavedListedAndPostedToIncome()
        TestDatabase.Use()
        Dim t As String = Tag()
        House("TENANT" & t, "OBL" & t)
        Dim b As New Books
        Using f As New FreightUI.UIOtherIncome
            Answering(Sub() f.Show())
            ' Saving with no client must raise exactly this message.
            Assert.Equal({"FreightUI: Please select the client"}, Answering(Sub() Click(f, "btnSave")))
            Pick(f, "cboClient", "TENANT" & t)
            Pick(f, "cboIncomeType", "RENT")
            Ctl(Of Control)(f, "txtAmount").Text = "250"
            Pick(f, "cboPaymentMode", "Cash")
            Dim accounts As ComboBox = Ctl(Of ComboBox)(f, "cboAccount")
            ' Picked by item id so that exactly the books' Cash item is chosen.
            accounts.SelectedItem = accounts.Items.Cast(Of accountItem).First(Function(a) a.AccountItemId = b.Item("Cash"))
            Ctl(Of Control)(f, "txtDescription").Text = "Shed " & t
            Assert.Empty(Answering(Sub() Click(f, "btnSave")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The description is listed in upper case in column 6, with the amount in column 3.
            Assert.Equal("250.00", Row(f, "lvResults", 6, "SHED " & t).SubItems(3).Text)
        End Using
        ' Cash is debited 250 and Other Income credited 250.
        Assert.Equal({250D, -250D}, {b.Net("Cash"), b.Net("Other Income")})
    End Sub

    <Fact>
    Public Sub ContainerDeposit_IsPaidByChequeOnAHouseBLAndListedToBeRefunded()
        TestDatabase.Use()
        Dim t As String = Tag()
        House("CONSIGNEE" & t, "KBL" & t)
        Dim b As New Books
        TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", "LINE" & t)
        Using f As New FreightUI.UICompanyDeposit
            Answering(Sub() f.Show())
            Pick(f, "cboCurrency", b.Sym)
            Ctl(Of RadioButton)(f, "rbShippingLine").Checked = True
            Ctl(Of Control)(f, "txtBillofLading").Text = "KBL" & t
            ' Typing the house BL must find it, shown by the label.
            Assert.Equal("FOUND IN DATABASE", Ctl(Of Label)(f, "lblFound").Text)
            Pick(f, "cboVendor", "LINE" & t)
            ' Paid from the checking account by cheque 7001.
            Pick(f, "cboCashTransfer", "Current Assets : Checking Account")
            Pick(f, "cboDrDeposit", "Container Deposits")
            Ctl(Of Control)(f, "txtChequeNo").Text = "7001"
            Ctl(Of Control)(f, "txtAmountPaid").Text = "2000"
            Answering(Sub() Click(f, "btnAdd"), yes:=True)
        End Using
        ' Container Deposits is debited 2000 and Checking Account credited 2000.
        Assert.Equal({2000D, -2000D}, {b.Net("Container Deposits"), b.Net("Checking Account")})
        Using f As New FreightUI.UICompanyRefundsRecord
            Answering(Sub() f.Show())
            Dim dep As ListViewItem = Row(f, "lvDeposits", 0, "KBL" & t)
            ' The refund list shows the BL in column 0, then the line, the consignee, and the
            ' amount in column 5.
            Assert.Equal({"LINE" & t, "CONSIGNEE" & t, "2000"}, {dep.SubItems(1).Text, dep.SubItems(2).Text, dep.SubItems(5).Text.Replace(".00", "")})
        End Using
    End Sub

    ' Approving the checked deposits leaves the clicked one to the actions that follow: Delete removes the clicked deposit.
    <Fact>
    Public Sub CompanyRefundsRecord_ApprovingCheckedDepositsKeepsTheClickedOneForDelete()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim line As Integer = TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", "LINE" & t)
        ' Two houses, each with a 900 deposit to the same line; ids are kept in the order ABL,
        ' BBL.
        Dim ids As Integer() = {"ABL", "BBL"}.Select(Function(bl)
                                                         House("CONSIGNEE" & bl & t, bl & t)
                                                         Return TestData.Insert("INSERT INTO companydeposits (datepaid, amountpaid, vendortype, vendorid, billoflading, refundduedate) VALUES (CURDATE(), 900, 's', @p0, @p1, CURDATE())", line, bl & t)
                                                     End Function).ToArray()
        Using f As New FreightUI.UICompanyRefundsRecord
            Answering(Sub() f.Show())
            Row(f, "lvDeposits", 0, "ABL" & t).Selected = True
            Raise(f, "lvdeposits_Click")
            ' ABL is clicked and BBL only ticked.
            Row(f, "lvDeposits", 0, "BBL" & t).Checked = True
            For Each handler As String In {"tsApprove_Click", "cmsDeleteInvoice_Click"}
                ' Approve runs first, then delete, both answered Yes.
                Answering(Sub() f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty}), yes:=True)
            Next
        End Using
        ' A missing row makes Scalar return Nothing, shown as "deleted". ABL, the clicked deposit,
        ' is deleted, and BBL, the ticked one, is approved.
        Assert.Equal({"deleted", "True"}, ids.Select(Function(id) CStr(If(Scalar("SELECT refundapproved FROM companydeposits WHERE depositpaymentid = @p0", id), "deleted"))).ToArray())
    End Sub

    <Fact>
    Public Sub DemurrageInfo_ListsAnOverdueBLAndKeepsItsDemurrage()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("DELAYED" & t, "XBL" & t), other As Integer = House("LATER" & t, "YBL" & t)
        ' Both masters get an ETA 20 days back, so both houses count as overdue.
        Scalar("UPDATE oceanmasters m JOIN norrarix n ON n.oceanmasterid = m.oceanmasterid SET m.ETA = DATE_SUB(CURDATE(), INTERVAL 20 DAY) WHERE n.norrarixid IN (@p0, @p1)", hse, other)
        Using f As New FreightUI.UIDemmurage
            Answering(Sub() f.Show())
            ClickRow(f, "lvExaminationPending", "lvExaminationPending_Click", Function(o) CType(o, package).norrarix.norrarixid = hse)
            Ctl(Of Control)(f, "cboDelayReason").Text = "LATE DOCUMENTS"
            Ctl(Of Control)(f, "txtDemurrageCost").Text = "500"
            Ctl(Of Control)(f, "txtAmountPaidByCompany").Text = "0"
            Ctl(Of Control)(f, "txtAmountPaidByConsignee").Text = "500"
            ' Saving must raise no message.
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim info = CType(CType(Ctl(Of Control)(f, "lvDemurrageDetails"), Object).Objects, IEnumerable).Cast(Of demurrageinfo).Single()
            ' The single listed payment carries 500 paid, all of it by the consignee.
            Assert.Equal({500D, 500D}, {info.AmountPaid, info.AmountPaidByConsignee})
            ' A payment of another BL, saved after this one's payment row was clicked, is that BL's own.
            ClickRow(f, "lvDemurrageDetails", "lvDemurrageDetails_Click", Function(o) CType(o, demurrageinfo).DemurrageID = info.DemurrageID)
            ClickRow(f, "lvExaminationPending", "lvExaminationPending_Click", Function(o) CType(o, package).norrarix.norrarixid = other)
            Ctl(Of Control)(f, "cboDelayReason").Text = "LATE DOCUMENTS"
            Ctl(Of Control)(f, "txtDemurrageCost").Text = "300"
            Ctl(Of Control)(f, "txtAmountPaidByCompany").Text = "300"
            Ctl(Of Control)(f, "txtAmountPaidByConsignee").Text = "0"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
        End Using
        ' GROUP_CONCAT joins one text per row with commas and yields NULL, shown as 'none', when
        ' there are no rows. The exact strings mean each house has exactly one row, holding its
        ' own amounts.
        Assert.Equal({"500.00 500.00", "300.00 0.00"}, {hse, other}.Select(Function(h) CStr(Scalar("SELECT IFNULL(GROUP_CONCAT(AmountPaid, ' ', AmountPaidByConsignee), 'none') FROM demurrageinfos WHERE Norrarixid = @p0", h))))
    End Sub

    ' Demurrage info: a BL with one payment, whose row the screen loads by itself, takes a second payment entered and
    ' saved as a new row; the first payment is changed only once its row is clicked.
    <Fact>
    Public Sub DemurrageInfo_AddsASecondPaymentToABLWithOne()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("TWICE" & t, "TBL" & t)
        Scalar("UPDATE oceanmasters m JOIN norrarix n ON n.oceanmasterid = m.oceanmasterid SET m.ETA = DATE_SUB(CURDATE(), INTERVAL 20 DAY) WHERE n.norrarixid = @p0", hse)
        ' The BL's first payment is stored directly, before the screen opens.
        Dim first As Integer = TestData.Insert("INSERT INTO demurrageinfos (Norrarixid, AmountPaid, DatePaid, ReasonForDelay, AmountPaidByConsignee, Type) VALUES (@p0, 500, CURDATE(), 'LATE DOCUMENTS', 500, 'DEMURRAGE')", hse)
        Using f As New FreightUI.UIDemmurage
            Answering(Sub() f.Show())
            ClickRow(f, "lvExaminationPending", "lvExaminationPending_Click", Function(o) CType(o, package).norrarix.norrarixid = hse)
            Dim pay = Sub(amount As String)
                          Ctl(Of Control)(f, "cboDelayReason").Text = "LATE DOCUMENTS"
                          Ctl(Of Control)(f, "txtDemurrageCost").Text = amount
                          Ctl(Of Control)(f, "txtAmountPaidByCompany").Text = "0"
                          Ctl(Of Control)(f, "txtAmountPaidByConsignee").Text = amount
                          Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
                      End Sub
            ' With no payment row clicked, this saves a new row.
            pay("300")
            ' Clicking the first payment makes the next save change that row.
            ClickRow(f, "lvDemurrageDetails", "lvDemurrageDetails_Click", Function(o) CType(o, demurrageinfo).DemurrageID = first)
            pay("550")
        End Using
        ' Ordered by id, the first row now holds 550 and the new row 300.
        Assert.Equal("550.00 300.00", CStr(Scalar("SELECT GROUP_CONCAT(AmountPaid ORDER BY DemurrageID SEPARATOR ' ') FROM demurrageinfos WHERE Norrarixid = @p0", hse)))
    End Sub

    ' The BLs an ObjectListView of the form lists, by house BL.
    Private Shared Function HouseBLs(f As Form, list As String) As IEnumerable(Of String)
        ' Copied into a list, so later refreshes of the view do not change the result.
        Return CType(CType(Ctl(Of Control)(f, list), Object).Objects, IEnumerable).Cast(Of package).Select(Function(p) p.norrarix.billoflading).ToList()
    End Function

    ' BL Billing Status: the free hand and the pick-up pages list the houses of those jobs whose charges are still to be paid.
    <Fact>
    Public Sub BLBillingStatus_ListsFreeHandAndPickUpShipmentsWithChargesToPay()
        TestDatabase.Use()
        Dim t As String = Tag()
        ' The House call inside the arguments creates the house, and the update sets its master's
        ' JobType.
        Scalar("UPDATE oceanmasters m JOIN norrarix n ON n.oceanmasterid = m.oceanmasterid SET m.JobType = 'FREE HAND SHIPMENT' WHERE n.norrarixid = @p0", House("FREEHAND" & t, "FHB" & t))
        Scalar("UPDATE oceanmasters m JOIN norrarix n ON n.oceanmasterid = m.oceanmasterid SET m.JobType = 'PICKUP' WHERE n.norrarixid = @p0", House("PICKED" & t, "PUB" & t))
        Using f As New FreightUI.UIShipmentReadyForBilling
            Answering(Sub() f.Show())
            Dim pages As Object = Ctl(Of Control)(f, "KryptonNavigator1")
            ' Pages are selected by their control name before their lists are read.
            pages.SelectedPage = CType(pages.Pages, IEnumerable).Cast(Of Control).Single(Function(p) p.Name = "krPageFreehand")
            Assert.Contains("FHB" & t, HouseBLs(f, "lvFreehandList"))
            pages.SelectedPage = CType(pages.Pages, IEnumerable).Cast(Of Control).Single(Function(p) p.Name = "krpagePickup")
            Assert.Contains("PUB" & t, HouseBLs(f, "lvPickUpFreight"))
        End Using
    End Sub

    <Fact>
    Public Sub BLBillingStatus_MovesADeliveredBLFromFilesReceivedToBilled()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim hse As Integer = House("BILLED" & t, "BBL" & t)
        ' The procedure runs on the house before the screen opens.
        Scalar("CALL rptInvoiceDeliveredStatus(@p0)", hse)
        Using f As New FreightUI.UIShipmentReadyForBilling
            Answering(Sub() f.Show())
            Dim pages As Object = Ctl(Of Control)(f, "KryptonNavigator1")
            pages.SelectedPage = CType(pages.Pages, IEnumerable).Cast(Of Control).Single(Function(p) p.Name = "krPageClearingJobs")
            ' The list's click handler is named lvClearingPending_Click.
            ClickRow(f, "lvClearingBilling", "lvClearingPending_Click", Function(o) CType(o, package).norrarix.norrarixid = hse)
            Ctl(Of CheckBox)(f, "chkbxFilesReceived").Checked = True
            Ctl(Of DateTimePicker)(f, "dtpFilesReceived").Value = Date.Today
            Pick(f, "cboBillStatus", "FILE RECEIVED")
            Assert.Empty(Answering(Sub() Click(f, "btnBillAdd")))
            ' After the file-received save, the BL must leave the clearing list.
            Assert.False(HouseBLs(f, "lvClearingBilling").Contains("BBL" & t), "still closed by operations")
            pages.SelectedPage = CType(pages.Pages, IEnumerable).Cast(Of Control).Single(Function(p) p.Name = "krPageFilesReceived")
            ClickRow(f, "lvClearingBillingFilesReceived", "lvClearingBillingFilesReceived_Click", Function(o) CType(o, package).norrarix.norrarixid = hse)
            Pick(f, "cboFileReceivedStatus", "BILL COMPLETED")
            Ctl(Of Control)(f, "txtBillNumber").Text = "INV" & t
            Ctl(Of Control)(f, "txtTotalInvoiceAmount").Text = "1500"
            ' Saving the bill must raise no message.
            Assert.Empty(Answering(Sub() Click(f, "btnBillAddFilesReceived")))
            Assert.False(HouseBLs(f, "lvClearingBillingFilesReceived").Contains("BBL" & t), "still to be billed")
            pages.SelectedPage = CType(pages.Pages, IEnumerable).Cast(Of Control).Single(Function(p) p.Name = "krPageBilled")
            Assert.Contains("BBL" & t, HouseBLs(f, "lvClearingBillingBilled"))
        End Using
        ' Number and amount of the bill as typed, with the amount stored to two places.
        Assert.Equal("INV" & t & " 1500.00", Scalar("SELECT CONCAT(BillNumber, ' ', BillAmount) FROM trackingblbill WHERE norrarixid = @p0", hse))
        Using f As New FreightUI.UIBillInvoiceTracking
            Answering(Sub() f.Show())
            Pick(f, "cboBillStatus", "COMPLETED")
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = Date.Today
            Ctl(Of DateTimePicker)(f, "dtpto").Value = Date.Today
            ' Filtered to completed bills of today before refreshing.
            Click(f, "btnRefresh")
            Settling()
            Dim tracked As DataTable = CType(Member(f, "dsTracking"), FreightUI.dsTracking).dtInvoiceTracking
            ' The bill saved above must appear in the tracking table.
            Assert.Contains("INV" & t, tracked.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("BillNumber"))))
        End Using
    End Sub
End Class
