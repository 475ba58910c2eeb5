' Drives the start page's screens the way a user would against the MySQL test database, and checks
' what they save and list. Each test seeds its own rows with a Tag value in names and numbers,
' opens a screen, fills controls found by name, runs handlers through clicks or reflection, then
' reads the screen's lists and DataTables, or the database through Scalar, filtering by the tag so
' rows of other runs do not interfere. ShipperBL must run before BillShipper, since the invoice
' screen needs the BL and charge it makes. Message boxes are met by Answering, whose messages read
' as caption: text, or by Confirming, which returns captions only.
Imports System.Reflection
Imports MySql.Data.MySqlClient
' Screens the start page area works through: shipper billing, day book, income statement, re-export,
' expense summaries and ledgers, manifests, tax, the start page's own lists and purge; each driven through its screen.
Public Class StartPageTests

    Private Shared Function Tag() As String
        ' Milliseconds of the clock modulo 10,000,000, wrapping about every 2.8 hours; tests put
        ' one value into their seeded names and filter report rows by it. Two calls in the same
        ' millisecond give the same value.
        Return CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
    End Function

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        ' A new connection is opened for each query, so the value read is what the database holds,
        ' separate from the connections the screens use.
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    ' Parameters are bound as @p0, @p1 and so on in argument order, matching the
                    ' names the SQL texts use.
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                ' ExecuteScalar gives the first column of the first row, Nothing when there is no
                ' row and DBNull for SQL NULL, so callers convert the result with CDec, CInt or
                ' CLng.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' Takes the first item whose displayed text contains the given text, so a unique tag is
        ' enough to find a seeded entry among older ones.
        Dim i As Integer = c.Items.Cast(Of Object).ToList().FindIndex(Function(o) c.GetItemText(o).Contains(text))
        ' On failure the message lists every item offered, to show what the combo held.
        Assert.True(i >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
        ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so tests that
        ' need the commit handler call Raise afterwards.
        c.SelectedIndex = i
        ' DoEvents lets messages queued by the selection change run before the test goes on.
        Application.DoEvents()
    End Sub

    Private Shared Function Texts(f As Form, list As String, column As Integer) As String()
        ' Column 0 is the item's own text, since SubItems(0) is the item itself.
        Return Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(column).Text).ToArray()
    End Function

    Private Shared Function Table(f As Form, dataset As String, name As String) As DataTable
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase
        Dim p As PropertyInfo = f.GetType().GetProperty(dataset, flags)
        ' Tries a property first, then a field of the same name, both case-insensitive; when
        ' neither exists GetField gives Nothing and the GetValue call throws.
        Return CType(If(p IsNot Nothing, p.GetValue(f), f.GetType().GetField(dataset, flags).GetValue(f)), DataSet).Tables(name)
    End Function

    ' A shipper (loading forwarder) of a new master BL, and a charge crediting an income item; gives the BL number.
    Private Shared Function ShipperBL(shipper As String, ByRef charge As String) As String
        Dim bl As String = "SBL" & Tag()
        ' Every call adds a new agent, accounts, item and charge, so no two tests share them.
        Dim sa As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname, shippingagentcity) VALUES (@p0, 'HAMBURG')", shipper)
        TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, ForwardingAgentId, ContainerNumber) VALUES (CURDATE(), @p0, @p1, @p2)", bl, sa, "CN" & bl)
        ' The charge credits an income account and item made here; its rate of 150 is what
        ' BillShipper's quantity of 2 turns into the 300 asserted later.
        Dim acc As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName) VALUES ('Income', 'Agency Income')")
        Dim item As Integer = TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, 'Handling Fees')", acc)
        ' The charge name is tagged and handed back through the ByRef parameter for the invoice
        ' screen to pick.
        charge = "HANDLING " & Tag()
        TestData.Insert("INSERT INTO charges (chargename, rate, accountID, accountItemID) VALUES (@p0, 150, @p1, @p2)", charge, acc, item)
        Return bl
    End Function

    ' Bills the BL's shipper on the Shipper Invoice screen with the charge at qty 2 (rate 150) and gives the invoice number.
    Private Shared Function BillShipper(bl As String, charge As String) As String
        Using f As New FreightUI.frmShipperInvoiceMCurrency
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of TextBox)(f, "txtMasterBillofLading").Text = bl
            Assert.Empty(Answering(Sub() Click(f, "btnOK")))
            ' The invoice number is read right after btnOK loads the BL, before any line is added.
            Dim number As String = Ctl(Of TextBox)(f, "txtInvoiceNumber").Text
            ' btnAdd is pressed once before the line is filled and again after; only the second
            ' press is checked for messages.
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", charge)
            Ctl(Of TextBox)(f, "txtQty").Text = "2"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            ' These notes are what the payment screen later shows in its invoice list.
            Ctl(Of TextBox)(f, "txtNotes").Text = "DEMURRAGE INCLUDED"
            Assert.Empty(Answering(Sub() Click(f, "btnFinalOK")))
            Return number
        End Using
    End Function

    ' Runs a private handler of the form as the control's event would.
    Private Shared Sub Raise(f As Form, handler As String)
        ' The handler must take (Object, EventArgs); the form itself is passed as sender, and any
        ' message the handler shows fails the assertion.
        Assert.Empty(Answering(Sub() f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})))
    End Sub

    ' Runs a step and presses OK (or Yes) on each message box it shows; gives their captions and texts.
    Private Shared Function Confirming(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        ' A WinForms Timer ticks on the UI thread whenever messages are pumped, which a modal
        ' dialog shown inside action keeps doing, so the tick can press the dialog's button while
        ' action is still blocked in it.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' OpenForms is copied to a list first because clicking or closing a
                               ' dialog changes the collection during the loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       seen.Add(f.Text)
                                       ' Only the caption (the form's Text) is kept; the button is
                                       ' found by its text with the & mnemonic removed, and a
                                       ' dialog with neither OK nor Yes is closed instead.
                                       Dim ok As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) {"OK", "Yes"}.Contains(b.Text.Replace("&", "")))
                                       If ok IsNot Nothing Then ok.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' The timer is stopped and disposed even if action throws, so it cannot press buttons
            ' during later steps.
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    <Fact>
    Public Sub ShipperInvoice_SavedWithItsLinesIsListedAndPrinted()
        TestDatabase.Use()
        Dim charge As String = Nothing
        Dim bl As String = ShipperBL("NORDIC LINES " & Tag(), charge)
        Dim number As String = BillShipper(bl, charge)
        ' Saved shipper invoice numbers are expected to start with SHI.
        Assert.StartsWith("SHI", number)
        Using f As New FreightUI.UIShipperInvoiceList
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            ' The row is found by invoice number in column 2; Single fails if it is missing or
            ' listed twice.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvInvoices").Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = number)
            ' Column 8 carries the invoice total 2 × 150 = 300.00; the 0.00 and UNPAID beside it
            ' hold while no payment exists.
            Assert.Equal({bl, "0.00", "300.00", "UNPAID"}, {row.SubItems(4).Text, row.SubItems(7).Text, row.SubItems(8).Text, row.SubItems(9).Text})
            Dim invoiceId As Integer = CInt(row.SubItems(12).Text)
            ' The print screen is built from the invoice id in column 12 and two more ids from
            ' columns 10 and 11 of the same row.
            Using p As New FreightUI.UIShipperInvoice(invoiceId, CInt(row.SubItems(10).Text), CInt(row.SubItems(11).Text))
                Assert.Empty(Answering(Sub() p.Show()))
                Assert.Equal(bl, CStr(Table(p, "dsInvoice", "dtShipperInvoice").Rows(0)("billoflading")))
                Dim line As DataRow = Table(p, "dsInvoiceDetail", "dtShipperInvoiceDetails").Rows(0)
                ' The single line keeps the charge name, quantity 2 and 300.00.
                Assert.Equal({charge, "2", "300.00"}, {CStr(line("Chargename")), CStr(line("Qty")), CDec(line("chargeamount")).ToString("0.00")})
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ShipperPayment_ReducesTheInvoiceReachesCashAndShowsOnReceiptAndStatement()
        TestDatabase.Use()
        Dim charge As String = Nothing, shipper As String = "ORIENT AGENCY " & Tag()
        Dim number As String = BillShipper(ShipperBL(shipper, charge), charge)
        ' A Cash item is added so at least one exists; balances are summed over every item named
        ' Cash because earlier runs leave more of them.
        Dim cashAcc As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName) VALUES ('Assets', 'Cash Accounts')")
        Dim cash As Integer = TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, 'Cash')", cashAcc)
        Dim before As Decimal = CDec(Scalar("SELECT SUM(accountItemBalance) FROM accountitems WHERE accountItemName = 'Cash'"))
        Using f As New FreightUI.AcceptShiperPayment
            Assert.Empty(Answering(Sub() f.Show()))
            Pick(f, "cboShipper", shipper)
            ' Pick only sets SelectedIndex, so the commit handler is raised to load the shipper's
            ' invoices, expected to be just the one billed above.
            Raise(f, "cboshippingagent_SelectionChangeCommitted")
            Assert.Equal({number}, Texts(f, "lvInvoices", 0))
            ' Column 9 shows the notes saved with the invoice.
            Assert.Equal({"DEMURRAGE INCLUDED"}, Texts(f, "lvInvoices", 9))
            Ctl(Of TextBox)(f, "txtAmountPaid").Text = "120"
            ' Paying 120 of 300 brings up the amount-check question; the payment still goes
            ' through, leaving 300 − 120 = 180 in column 3.
            Assert.Equal({"Check Amount: Please check amount entered, continue?"}, Answering(Sub() Click(f, "btnAdd"), yes:=True))
            Assert.Equal({"180.00"}, Texts(f, "lvInvoices", 3))
        End Using
        ' Together the Cash items rise by exactly the 120 paid.
        Assert.Equal(before + 120D, CDec(Scalar("SELECT SUM(accountItemBalance) FROM accountitems WHERE accountItemName = 'Cash'")))
        Using f As New FreightUI.UIShipperPaymentList
            Assert.Empty(Answering(Sub() f.Show()))
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvPaymentList").Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(0).Text = number)
            ' Column 0 holds the invoice number; columns 7 and 9 show the 120.00 paid and the
            ' 180.00 left.
            Assert.Equal({"120.00", "180.00"}, {row.SubItems(7).Text, row.SubItems(9).Text})
            ' The receipt screen gets its two ids from columns 11 and 13 of that payment row.
            Using r As New FreightUI.UIShipperReceipt(CInt(row.SubItems(11).Text), CInt(row.SubItems(13).Text))
                Assert.Empty(Answering(Sub() r.Show()))
                Dim receipt As DataRow = Table(r, "dsFreight", "dtShipperReceipt").Rows(0)
                Assert.Equal({shipper, "120.00", "180.00"}, {CStr(receipt("shippingagentname")), CDec(receipt("amountpaid")).ToString("0.00"), CDec(receipt("balance")).ToString("0.00")})
            End Using
        End Using
        Using f As New FreightUI.UIShipperStatement
            Assert.Empty(Answering(Sub() f.Show()))
            Pick(f, "cboShippers", shipper)
            Raise(f, "cboshippers_SelectionChangeCommitted")
            Dim lines = Table(f, "dsInvoice", "dtShipperStatement").Rows.Cast(Of DataRow)
            ' Statement lines give amount due and amount paid in pairs: the invoice as 300 due and
            ' 0 paid, then the payment as 0 due and 120 paid, ending at the 180 balance read next.
            Assert.Equal({"300.00", "0.00", "0.00", "120.00"}, lines.SelectMany(Function(l) {CDec(l("paymentamountdue")).ToString("0.00"), CDec(l("amountpaid")).ToString("0.00")}).ToArray())
            Assert.Equal(180D, CDec(Table(f, "dsInvoice", "dtShipperBalance").Rows(0)("BalanceAsAtDB")))
        End Using
    End Sub

    <Fact>
    Public Sub ShipperDeposit_IsCreditedOnTheBLAndRefundedFromIt()
        TestDatabase.Use()
        Dim charge As String = Nothing, shipper As String = "CASPIAN FWD " & Tag()
        Dim bl As String = ShipperBL(shipper, charge)
        Dim bankAcc As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName) VALUES ('Assets', 'Bank Accounts')")
        Dim bankItem As Integer = TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, 'Checking')", bankAcc)
        Dim bank As String = "ECOBANK " & Tag()
        ' A new bank tied to a fresh asset account and item, so the refund's effect on its balance
        ' can be read alone.
        Dim bankId As Integer = TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID) VALUES (@p0, @p1, @p2)", bank, bankAcc, bankItem)
        Using f As New FreightUI.AcceptShiperPayment
            Assert.Empty(Answering(Sub() f.Show()))
            ' The deposit box is ticked before the BL is typed; this BL has no invoice, and the
            ' 500 paid is later listed as a credit on it.
            Ctl(Of CheckBox)(f, "chkboxDeposit").Checked = True
            Ctl(Of TextBox)(f, "txtMasterBillofLading").Text = bl
            ' The BL box's Enter handler is expected to find the master's shipper and fill its
            ' name.
            Raise(f, "txtHouseBL_Enter")
            Assert.Equal(shipper, Ctl(Of TextBox)(f, "txtShipperName").Text)
            Pick(f, "cboPayMode", "Cash")
            Ctl(Of TextBox)(f, "txtAmountPaid").Text = "500"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
        End Using
        Using f As New FreightUI.ShipperRefunds
            Assert.Empty(Answering(Sub() f.Show()))
            ' Column 1 holds the BL and column 3 the credit, the 500.00 deposited.
            Dim credit As ListViewItem = Ctl(Of ListView)(f, "lvCredits").Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = bl)
            Assert.Equal("500.00", credit.SubItems(3).Text)
            credit.Selected = True
            ' Selecting the row runs no handler by itself, so its Click handler is raised to load
            ' the credit.
            Raise(f, "lvCredits_Click")
            Pick(f, "cboPayMode", "Cheque")
            Pick(f, "cboBankInto", bank)
            Ctl(Of TextBox)(f, "txtChequeNumber").Text = "400711"
            Ctl(Of TextBox)(f, "txtAmountPaid").Text = "200"
            ' A 200 refund by cheque into the new bank; after the amount-check question the credit
            ' drops to 500 − 200 = 300.
            Assert.Equal({"Check Amount: Please check amount entered, continue?"}, Answering(Sub() Click(f, "btnAdd"), yes:=True))
            Assert.Equal({"300.00"}, Ctl(Of ListView)(f, "lvCredits").Items.Cast(Of ListViewItem).Where(Function(i) i.SubItems(1).Text = bl).Select(Function(i) i.SubItems(3).Text).ToArray())
        End Using
        ' The new bank's AccountBalance is expected at −200, the refund paid out of it.
        Assert.Equal(-200D, CDec(Scalar("SELECT AccountBalance FROM banks WHERE bankid = @p0", bankId)))
    End Sub

    <Fact>
    Public Sub DayBook_ShowsTheDaysInvoicesReceiptsAndBills()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "DAYBOOK CLIENT " & t)
        Dim sa As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", "DAYBOOK AGENT " & t)
        ' All five documents share one day, each numbered with a prefix plus the tag.
        Dim inv As Integer = TestData.Insert("INSERT INTO clientinvoices (clientid, invoicenumber, invoicedate, invoiceamount) VALUES (@p0, @p1, '2026-02-03 10:00', 850)", client, "INV" & t)
        TestData.Insert("INSERT INTO clientpayments (invoiceid, clientid, amountpaid, receiptnumber, paymentmode, DatePaid) VALUES (@p0, @p1, 500, @p2, 'CASH', '2026-02-03')", inv, client, "RCT" & t)
        Dim si As Integer = TestData.Insert("INSERT INTO shipperinvoices (shipperid, invoicenumber, invoicedate, invoiceamount) VALUES (@p0, @p1, '2026-02-03 11:00', 1200)", sa, "SHI" & t)
        TestData.Insert("INSERT INTO shipperpayments (invoiceid, shipperid, amountpaid, receiptnumber, datepaid) VALUES (@p0, @p1, 1200, @p2, '2026-02-03')", si, sa, "SRC" & t)
        TestData.Insert("INSERT INTO bills (vendorid, billinvoicenumber, billdate, billDescription, billamount) VALUES (@p0, @p1, '2026-02-03', 'TRUCKING', 300)", sa, "B" & t)
        ' This shipper invoice is on the following day and also carries the tag, so the single
        ' 1200 asserted for shipper invoices shows the day filter leaves it out.
        TestData.Insert("INSERT INTO shipperinvoices (shipperid, invoicenumber, invoicedate, invoiceamount) VALUES (@p0, @p1, '2026-02-04', 99)", sa, "NEXT" & t)
        Using f As New FreightUI.UIDayBook1
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of DateTimePicker)(f, "dtpDate").Value = #2/3/2026#
            ' Button1 loads the day chosen in dtpDate.
            Assert.Empty(Answering(Sub() Click(f, "Button1")))
            ' Keeps rows of one day-book table whose number column contains the tag and formats
            ' the amount without decimals, so 850.00 becomes 850.
            Dim one = Function(name As String, col As String, key As String) Table(f, "DAccounting", name).Rows.Cast(Of DataRow).Where(Function(r) CStr(r(col)).Contains(t)).Select(Function(r) CDec(r(key)).ToString("0")).ToArray()
            Assert.Equal({"850"}, one("dtDayBookInvoices", "invoicenumber", "invoiceamount"))
            Assert.Equal({"500"}, one("dtDayBookCustReceipt", "receiptnumber", "amountpaid"))
            Assert.Equal({"1200"}, one("dtDayBookShipperInvoices", "invoicenumber", "invoiceamount"))
            Assert.Equal({"1200"}, one("dtDayBookShipperReceipt", "receiptnumber", "amountpaid"))
            Assert.Equal({"300"}, one("dtDayBookBillsPayable", "billinvoicenumber", "billamount"))
        End Using
    End Sub

    <Fact>
    Public Sub IncomeStatement_TotalsThePeriodsChargesBillsAndRefunds()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim charge As Integer = TestData.Insert("INSERT INTO charges (chargename) VALUES (@p0)", "AGENCY FEE " & t)
        Dim inv As Integer = TestData.Insert("INSERT INTO clientinvoices (invoicenumber, invoicedate, invoiceamount) VALUES (@p0, '2031-05-10', 700)", "I" & t)
        ' Service charges under the tagged charge: 400 + 300 = 700 from the client invoice plus
        ' 250 × CurrencyRate 2 = 500 from the shipper invoice, 1200 in all.
        TestData.Insert("INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargeamount) VALUES (@p0, @p1, 400), (@p0, @p1, 300)", inv, charge)
        Dim si As Integer = TestData.Insert("INSERT INTO shipperinvoices (invoicenumber, invoicedate, invoiceamount, CurrencyRate) VALUES (@p0, '2031-05-20', 500, 2)", "S" & t)
        TestData.Insert("INSERT INTO shipperinvoicedetails (invoiceid, chargeid, chargeamount) VALUES (@p0, @p1, 250)", si, charge)
        ' Two rent bills in the period make 120 + 80 = 200; the 999 bill is dated after the period
        ' and must be left out.
        TestData.Insert("INSERT INTO bills (billdate, billDescription, billamount) VALUES ('2031-05-11', @p0, 120), ('2031-05-12', @p0, 80), ('2031-06-01', @p0, 999)", "RENT " & t)
        ' The refund carries no tag, so dtClientRefund is read by its first row; the period's year
        ' is used by no other test in this file.
        TestData.Insert("INSERT INTO clientrefundpayments (amountpaid, datepaid) VALUES (60, '2031-05-15')")
        Using f As New FreightUI.UIIncomeStatement
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = #5/1/2031#
            Ctl(Of DateTimePicker)(f, "dtpto").Value = #5/31/2031#
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            ' Filters rows by the tag in chargename; the bills table is expected to carry the
            ' tagged RENT description there.
            Dim sum = Function(name As String, key As String) Table(f, "DAccounting", name).Rows.Cast(Of DataRow).Where(Function(r) CStr(r("chargename")).Contains(t)).Select(Function(r) CDec(r(key)).ToString("0")).ToArray()
            Assert.Equal({"1200"}, sum("dtIncomeStatementServiceCharges", "amount"))
            Assert.Equal({"200"}, sum("dtIncomeStatementBills", "amount"))
            Assert.Equal(60D, CDec(Table(f, "DAccounting", "dtClientRefund").Rows(0)("amount")))
        End Using
    End Sub

    <Fact>
    Public Sub ReExport_TakesPackagesOutOfTheWarehouseAndListsTheExports()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "REEXPORT CLIENT " & t)
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (CURDATE(), @p0)", "RX" & t)
        Dim h As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", m, client, "RXH" & t)
        ' A warehoused package of 10 with all 10 left, holding 6 alternators; the employee below
        ' is the one later picked in cboAuthorisedBy.
        Dim pkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, NoOfPkgs, PkgQtyLeft, WarehouseID) VALUES (@p0, @p1, 'GENERATOR PARTS', 10, 10, 1)", h, client)
        TestData.Insert("INSERT INTO items (packageid, itemname, itemdescription, itemcategory, quantity) VALUES (@p0, 'ALTERNATOR', 'ALTERNATOR', 'SPARES', 6)", pkg)
        TestData.Insert("INSERT INTO employees (employeename, employeelastname, status) VALUES ('YAW', @p0, 'ON DUTY')", "STOREMAN" & t)
        Using f As New FreightUI.UIReExport
            Assert.Empty(Answering(Sub() f.Show()))
            Dim packages As BrightIdeasSoftware.ObjectListView = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvWarehousePkgs")
            ' ObjectListView selection is set by object; Single picks this test's package among
            ' the others listed.
            packages.SelectedObject = packages.Objects.Cast(Of package).Single(Function(p) p.packageid = pkg)
            Raise(f, "lvWarehousePkgs_Click")
            Settling()
            ' Two exports of 4 and 3 packages, each begun with btnAdd and saved with a second
            ' btnAdd that shows one removal confirmation.
            For Each export In {({"4", "DEC" & t & "A", "BURKINA FASO"}), ({"3", "DEC" & t & "B", "MALI"})}
                Click(f, "btnAdd")
                Ctl(Of TextBox)(f, "txtQuantity").Text = export(0)
                Ctl(Of TextBox)(f, "txtDeclarationNumber").Text = export(1)
                Ctl(Of ComboBox)(f, "cboDestination").Text = export(2)
                Assert.Equal({"Removal Confirmation"}, Confirming(Sub() Click(f, "btnAdd")))
            Next
            ' Columns 1 and 4 show declaration and destination in the order the exports were
            ' added.
            Assert.Equal({"DEC" & t & "A", "DEC" & t & "B"}, Texts(f, "lvExports", 1))
            Assert.Equal({"BURKINA FASO", "MALI"}, Texts(f, "lvExports", 4))
            ' The export of 4 updated unchanged keeps 4; raised to 8 it would take 11 of the 10 packages and is refused.
            Ctl(Of ListView)(f, "lvExports").Items(0).Selected = True
            Raise(f, "lvExports_Click")
            Click(f, "btnAdd")
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal({"4", "3"}, Texts(f, "lvExports", 0))
            Ctl(Of ListView)(f, "lvExports").Items(0).Selected = True
            Raise(f, "lvExports_Click")
            Click(f, "btnAdd")
            Ctl(Of TextBox)(f, "txtQuantity").Text = "8"
            ' 8 + 3 = 11 would exceed the 10 packages, so the save is refused; Split(":"c)(1)
            ' keeps the message text after its caption.
            Assert.Equal({"Not enough packages"}, Answering(Sub() Click(f, "btnAdd")).Select(Function(m2) m2.Split(":"c)(1).Trim()).ToArray())
            ' btnExit leaves the edit, and the list still shows 4 and 3.
            Click(f, "btnExit")
            Assert.Equal({"4", "3"}, Texts(f, "lvExports", 0))
            Ctl(Of ListView)(f, "lvItems").Items(0).Selected = True
            Raise(f, "lvItems_Click")
            Pick(f, "cboAuthorisedBy", "STOREMAN" & t)
            Ctl(Of TextBox)(f, "txtItemQty").Text = "2"
            ' Taking 2 of the 6 alternators is confirmed by two dialogs and leaves 6 − 2 = 4 in
            ' column 4.
            Assert.Equal({"Item Reduction", "Item Collection"}, Confirming(Sub() Click(f, "btnRecordItemTaken")))
            Assert.Equal({"4"}, Texts(f, "lvItems", 4))
        End Using
        Using f As New FreightUI.uiWarehouseItemTransferRecord(pkg)
            Assert.Empty(Answering(Sub() f.Show()))
            ' The package's transfer record lists the 2 items taken.
            Assert.Equal({"2"}, Texts(f, "lvItems", 2))
        End Using
        ' Packages left are 10 − 4 − 3 = 3; taking items does not change this count.
        Assert.Equal(3, CInt(Scalar("SELECT PkgQtyLeft FROM packages WHERE packageid = @p0", pkg)))
    End Sub

    <Fact>
    Public Sub ReExportVehiclesAndDrivers_AreSavedAndListed()
        TestDatabase.Use()
        Dim t As String = Tag()
        ' The vehicle type is tagged so Pick finds it among older ones.
        TestData.Insert("INSERT INTO vehiclenames (vehiclename) VALUES (@p0)", "ARTICULATOR " & t)
        Using f As New FreightUI.UIReExportVehicles
            Assert.Empty(Answering(Sub() f.Show()))
            ' Each vehicle is begun with btnAdd and saved with a second btnAdd.
            For Each v In {"GT" & t & "A", "GT" & t & "B"}
                Click(f, "btnAdd")
                Ctl(Of TextBox)(f, "txtVehicleNo").Text = v
                Ctl(Of TextBox)(f, "txtChasisNumber").Text = "CH" & v
                Pick(f, "cboVehicleType", "ARTICULATOR " & t)
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Next
            ' Column 2 shows each vehicle's type; keeping entries ending in the tag leaves exactly
            ' the two added.
            Assert.Equal({"ARTICULATOR " & t, "ARTICULATOR " & t}, Texts(f, "lvDrivers", 2).Where(Function(x) x.EndsWith(t)).ToArray())
        End Using
        Using f As New FreightUI.pkgSetExpDrivers
            Assert.Empty(Answering(Sub() f.Show()))
            Click(f, "btnAdd")
            Ctl(Of TextBox)(f, "txtName").Text = "KOFI " & t
            Ctl(Of TextBox)(f, "txtLicenseNo").Text = "DL" & t
            ' The driver gets the second vehicle, found by its number.
            Pick(f, "cboVehicleNo", "GT" & t & "B")
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvDrivers").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "KOFI " & t)
            ' Columns 1 and 2 of the driver's row hold the vehicle number and the licence number.
            Assert.Equal({"GT" & t & "B", "DL" & t}, {row.SubItems(1).Text, row.SubItems(2).Text})
        End Using
    End Sub

    <Fact>
    Public Sub ExWarehousing_SavesTheDeclarationRowsOfAPackageAndCountsWhatIsLeft()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "BONDED " & t)
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (CURDATE(), @p0)", "WH" & t)
        Dim h As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", m, client, "WHH" & t)
        ' A package of 10 with 10 left in warehouse 1.
        Dim pkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, NoOfPkgs, PkgQtyLeft, WarehouseID) VALUES (@p0, @p1, 'TYRES', 10, 10, 1)", h, client)
        Using f As New FreightUI.UIExWarehousing
            Assert.Empty(Answering(Sub() f.Show()))
            ' The house combo is picked by the tagged client name its items show.
            Pick(f, "cboHseBL", "BONDED " & t)
            Dim bls As BrightIdeasSoftware.ObjectListView = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvClearingBilling")
            ' First rather than Single: the first object listed is selected to reach the package
            ' list.
            bls.SelectedObject = bls.Objects.Cast(Of package).First()
            Raise(f, "lvClearingBilling_Click")
            Settling()
            Dim packages As BrightIdeasSoftware.ObjectListView = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvWarehousePkgs")
            packages.SelectedObject = packages.Objects.Cast(Of package).Single(Function(p) p.packageid = pkg)
            Raise(f, "lvWarehousePkgs_Click")
            Settling()
            Dim grid As DataGridView = Ctl(Of DataGridView)(f, "dgvDeclarationItems")
            ' Rows.Add fills the grid's columns in order; the first row is checked and the second
            ' not, with 10 and 4 in their sixth cells.
            grid.Rows.Add(True, #3/2/2026#, "4071000", "IN" & t, "C100" & t, 10, 1000D, 900D, 0D, 5000D, 300D, 50D, 5350D, 0D, 0D, 0, 0, 1D)
            grid.Rows.Add(False, #3/9/2026#, "3071000", "OUT" & t, "C200" & t, 4, 400D, 360D, 0D, 2000D, 120D, 20D, 2140D, 0D, 0D, 0, 0, 1D)
            ' Saving is expected to show one message whose text after the caption is Inserted!
            Assert.Equal({"Inserted!"}, Answering(Sub() Click(f, "btnAdd")).Select(Function(m2) m2.Split(":"c)(1).Trim()).ToArray())
            ' Both declaration numbers stay in the grid after the save; IsNewRow skips the grid's
            ' empty entry row.
            Assert.Equal({"C100" & t, "C200" & t}, grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("txtCPCDeclarationNo").Value)).ToArray())
        End Using
        ' The count left goes from 10 to 6: the second row's 4 is taken off, while the first row's
        ' 10 leaves it unchanged.
        Assert.Equal(6, CInt(Scalar("SELECT PkgQtyLeft FROM packages WHERE packageid = @p0", pkg)))
    End Sub

    <Fact>
    Public Sub ExpensesOnContainer_ListsTheAgentLineAndPettyCashExpensesOfItsBL()
        TestDatabase.Use()
        Dim t As String = Tag(), cont As String = "MSKU" & t
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, ContainerNumber) VALUES ('2026-04-02', @p0, @p1)", "CE" & t, cont)
        Dim sa As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", "CLEARING AGENT " & t)
        Dim sl As Integer = TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", "LINE " & t)
        ' One expense to an agent (vendortype a, 250) and one to a line (vendortype s, 900), both
        ' on the master carrying the container.
        For Each v In {({"a", sa, "AGT" & t, 250D}), ({"s", sl, "SL" & t, 900D})}
            Dim e As Integer = TestData.Insert("INSERT INTO masterexpenses (masterid, masterinvoicenumber, masterinvoicedate, vendortype, vendorid) VALUES (@p0, @p1, '2026-04-05', @p2, @p3)", m, v(2), v(0), v(1))
            TestData.Insert("INSERT INTO masterexpensesdetails (masterinvoiceid, masterchargeamount, Description) VALUES (@p0, @p1, 'HANDLING')", e, v(3))
        Next
        ' Petty cash is tied to the container number, not to the master.
        TestData.Insert("INSERT INTO pettycashtransactions (expenseamount, expensedate, ContainerNumber, Description) VALUES (40, '2026-04-06', @p0, 'GATE PASS')", cont)
        Using f As New FreightUI.UIExpensesOnContainer
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of TextBox)(f, "txtContainer").Text = cont
            ' btnRefresh is expected to fill the agent, line and petty-cash tables and the master
            ' details for this container.
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            ' Joins name and amount; petty cash keeps its amount under amount, the master expense
            ' tables under masterchargeamount.
            Dim amounts = Function(name As String, col As String) Table(f, "dsOtherExpenses", name).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(col)) & " " & CDec(r(If(name = "dtContainerPettyCashExp", "amount", "masterchargeamount"))).ToString("0")).ToArray()
            Assert.Equal({"CLEARING AGENT " & t & " 250"}, amounts("dtMasterExpensesSA", "Payee"))
            Assert.Equal({"LINE " & t & " 900"}, amounts("dtMasterExpensesSL", "Payee"))
            Assert.Equal({"GATE PASS 40"}, amounts("dtContainerPettyCashExp", "expensesdescription"))
            ' The master found for the container is CE plus the tag.
            Assert.Equal("CE" & t, CStr(Table(f, "dsOtherExpenses", "dtMasterDetails").Rows(0)("billoflading")))
        End Using
    End Sub

    <Fact>
    Public Sub ExpensesSummary_TotalsThePeriodsPettyCashByDescriptionAndTransport()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim d As Integer = TestData.Insert("INSERT INTO pettycashexpensesdescriptions (expensesdescription) VALUES (@p0)", "FUEL " & t)
        ' Three FUEL entries: 60 and 25 inside the period and 99 after it; only the 60 is a
        ' Transport entry with car and driver.
        TestData.Insert("INSERT INTO pettycashtransactions (descriptionid, expenseamount, expensedate, transtype, carnumber, Driver) VALUES (@p0, 60, '2032-07-01', 'Transport', 'GR 1', 'ADJEI'), (@p0, 25, '2032-07-02', '', '', ''), (@p0, 99, '2032-08-01', '', '', '')", d)
        Using f As New FreightUI.UIExpensesSummary
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = #7/1/2032#
            Ctl(Of DateTimePicker)(f, "dtpto").Value = #7/31/2032#
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            ' FUEL totals 60 + 25 = 85; the 99 falls outside the period.
            Assert.Equal({"85"}, Table(f, "DAccounting", "dtDailySummary").Rows.Cast(Of DataRow).Where(Function(r) CStr(r("expensesdescription")) = "FUEL " & t).Select(Function(r) CDec(r("amount")).ToString("0")).ToArray())
            ' Only the 60 Transport entry reaches the transport account.
            Assert.Equal(60D, CDec(Table(f, "DAccounting", "dtTransportExpenses").Rows(0)("transportAccount")))
            Assert.Equal({"ADJEI GR 1"}, Table(f, "DAccounting", "dtDriverAccDetails").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("driver")) & " " & CStr(r("carnumber"))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub DisbursementLedgers_ListThePeriodsBLExpensesByLineAndAgent()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES ('2033-01-02', @p0)", "DL" & t)
        Dim sa As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", "AGENCY " & t)
        Dim sl As Integer = TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", "CARRIER " & t)
        ' One agent expense of 150 and two line expenses, 700 inside the period and 55 after it;
        ' all share invoice number E plus the tag.
        For Each v In {({"a", sa, 150D, "2033-01-05"}), ({"s", sl, 700D, "2033-01-06"}), ({"s", sl, 55D, "2033-02-06"})}
            Dim e As Integer = TestData.Insert("INSERT INTO masterexpenses (masterid, masterinvoicenumber, masterinvoicedate, vendortype, vendorid, chequenumber) VALUES (@p0, @p1, @p2, @p3, @p4, '100200')", m, "E" & t, v(3), v(0), v(1))
            TestData.Insert("INSERT INTO masterexpensesdetails (masterinvoiceid, masterchargeamount, Description) VALUES (@p0, @p1, 'THC')", e, v(2))
        Next
        ' The cast gives the array literal the common element type Form, since the two screens are
        ' different classes.
        For Each ledger As Form In {New FreightUI.UIDisbursements, CType(New FreightUI.UIShippingDisbursementLedger, Form)}
            Using f As Form = ledger
                Assert.Empty(Answering(Sub() f.Show()))
                Ctl(Of DateTimePicker)(f, "dtpfrom").Value = #1/1/2033#
                Ctl(Of DateTimePicker)(f, "dtpto").Value = #1/31/2033#
                Ctl(Of RadioButton)(f, "rbAll").Checked = True
                Assert.Empty(Answering(Sub() Click(f, "btnReport")))
                Dim rows = Table(f, "dsOtherExpenses", "dtShippinglineLedger").Rows.Cast(Of DataRow).Concat(Table(f, "dsOtherExpenses", "dtAgentLedger").Rows.Cast(Of DataRow))
                ' Both screens must put 150 and 700, and not 55, into their two ledger tables
                ' taken together; sorting by value makes the order of rows and tables irrelevant.
                Assert.Equal({"150", "700"}, rows.Where(Function(r) CStr(r("masterinvoicenumber")) = "E" & t).Select(Function(r) CDec(r("masterchargeamount")).ToString("0")).OrderBy(Function(x) CDec(x)).ToArray())
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ChargesLedger_ListsTheClientsInvoiceLinesOfTheCharge()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "LEDGER CLIENT " & t)
        Dim c1 As Integer = TestData.Insert("INSERT INTO charges (chargename) VALUES (@p0)", "DELIVERY " & t)
        Dim c2 As Integer = TestData.Insert("INSERT INTO charges (chargename) VALUES (@p0)", "STORAGE " & t)
        ' Invoices A and B carry the delivery charge inside the period; C carries storage, a
        ' different charge.
        For Each v In {({"A", "2034-03-03", c1, 120D}), ({"B", "2034-03-20", c1, 80D}), ({"C", "2034-03-21", c2, 999D})}
            Dim i As Integer = TestData.Insert("INSERT INTO clientinvoices (clientid, invoicenumber, invoicedate) VALUES (@p0, @p1, @p2)", client, v(0) & t, v(1))
            TestData.Insert("INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargeamount) VALUES (@p0, @p1, @p2)", i, v(2), v(3))
        Next
        Using f As New FreightUI.UIChargesLedger
            Assert.Empty(Answering(Sub() f.Show()))
            Pick(f, "cboConsignee", "LEDGER CLIENT " & t)
            Pick(f, "cboCharge", "DELIVERY " & t)
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = #3/1/2034#
            Ctl(Of DateTimePicker)(f, "dtpto").Value = #3/31/2034#
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            ' Only A and B come back, in that order, with 120 and 80.
            Assert.Equal({"A" & t & " 120", "B" & t & " 80"}, Table(f, "dsReports", "dtChargesLedger").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("invoicenumber")) & " " & CDec(r("chargeamount")).ToString("0")).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Manifests_FindTheBLsAndShowTheirHousesTogetherAndWithShippers()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "MANIFEST CLIENT " & t)
        Dim sa As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", "ORIGIN SHIPPER " & t)
        For Each v In {({"A", 12000D}), ({"B", 9000D})}
            ' Two masters, MF plus the tag plus A or B, with gross weights 12000 and 9000, each
            ' with one house and a shipper.
            Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, ContainerNumber, GrossWeight) VALUES (CURDATE(), @p0, @p1, @p2)", "MF" & t & v(0), "C" & t & v(0), v(1))
            Dim h As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading, weight) VALUES (@p0, @p1, @p2, 1000)", m, client, "H" & t & v(0))
            TestData.Insert("INSERT INTO houseshippers (houseid, agentid) VALUES (@p0, @p1)", h, sa)
        Next
        Using f As New FreightUI.UIManifestList
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of TextBox)(f, "txtHseBillofLading").Text = "MF" & t
            Assert.Empty(Answering(Sub() Click(f, "btnOK")))
            ' Both BL numbers start with MF plus the tag, and both are expected from that one
            ' search.
            Assert.Equal({"MF" & t & "A", "MF" & t & "B"}, Texts(f, "lvManifest", 0))
        End Using
        ' Two BL numbers and an empty third argument; dtManifest holds the first BL's house and
        ' dtManifest1 the second's.
        Using f As New FreightUI.UIManifestMoreBLs("MF" & t & "A", "MF" & t & "B", "")
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Equal({"H" & t & "A", "H" & t & "B"}, {CStr(Table(f, "dsFreight", "dtManifest").Rows(0)("HouseBillofLading")), CStr(Table(f, "dsFreight", "dtManifest1").Rows(0)("HouseBillofLading"))})
            Dim w As DataRow = Table(f, "dsFreight", "dtManifestGwt2BLs").Rows(0)
            ' gross1 and gross2 carry the two masters' weights in argument order.
            Assert.Equal({12000D, 9000D}, {CDec(w("gross1")), CDec(w("gross2"))})
        End Using
        ' Built from the first master's BL and container; the shipper reaches it through the
        ' houseshippers link.
        Using f As New FreightUI.UIManifestShipper("MF" & t & "A", "C" & t & "A")
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Equal("ORIGIN SHIPPER " & t, CStr(Table(f, "dsFreight", "dtManifestShippers").Rows(0)("Shippingagentname")))
        End Using
    End Sub

    <Fact>
    Public Sub GoodsReceipt_DeliversItemsOfAPackageAndCountsWhatIsLeft()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "RECEIVER " & t)
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (CURDATE(), @p0)", "GR" & t)
        Dim h As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", m, client, "GRH" & t)
        Dim pkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, NoOfPkgs, PkgQtyLeft) VALUES (@p0, @p1, 'CARTONS', 2, 2)", h, client)
        ' One package with two item lines, 5 fans and 3 irons.
        TestData.Insert("INSERT INTO items (packageid, itemname, itemdescription, quantity) VALUES (@p0, 'FANS', 'FANS', 5), (@p0, 'IRONS', 'IRONS', 3)", pkg)
        Using f As New FreightUI.UIGoodsReceipt
            Assert.Empty(Answering(Sub() f.Show()))
            Pick(f, "cboConsignees", "GRH" & t)
            ' The combo is picked by house BL and its commit handler raised to list the house's
            ' packages.
            Raise(f, "cboConsignees_SelectionChangeCommitted")
            Ctl(Of ListView)(f, "lvPackages").Items(0).Selected = True
            Raise(f, "lvPackages_Click")
            ' The 2 is entered as the text of the FANS row only; the IRONS row is left as listed.
            Ctl(Of ListView)(f, "lvItems").Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "FANS").Text = "2"
            Assert.Equal({"Delivery Confirmation"}, Confirming(Sub() Click(f, "btnSave")))
            ' Rows are ordered by item name so the list's own order does not matter.
            Dim left = Ctl(Of ListView)(f, "lvItems").Items.Cast(Of ListViewItem).OrderBy(Function(i) i.SubItems(1).Text).Select(Function(i) i.SubItems(1).Text & " " & i.SubItems(3).Text & " " & i.SubItems(4).Text)
            Assert.Equal({"FANS 2 3", "IRONS 3 0"}, left.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub TaxCalculations_ApplyEachTaxToThePeriodsTaxableCharges()
        TestDatabase.Use()
        Dim t As String = Tag()
        ' A tax rate of 0.125 under the tagged name; on the taxable 800 it gives 800 × 0.125 =
        ' 100, the same 100 stored as chargetax.
        TestData.Insert("INSERT INTO taxes (taxname, taxrate) VALUES (@p0, 0.125)", "VAT " & t)
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "TAXED " & t)
        Dim taxed As Integer = TestData.Insert("INSERT INTO charges (chargename, taxable) VALUES (@p0, 1)", "AGENCY " & t)
        ' This charge is not taxable, so its 500 stays out of the taxable lines but counts in
        ' total income: 800 + 500 = 1300.
        Dim free As Integer = TestData.Insert("INSERT INTO charges (chargename, taxable) VALUES (@p0, 0)", "DUTY " & t)
        Dim i As Integer = TestData.Insert("INSERT INTO clientinvoices (clientid, invoicenumber, invoicedate) VALUES (@p0, @p1, '2035-09-09')", client, "T" & t)
        TestData.Insert("INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargeamount, chargetax) VALUES (@p0, @p1, 800, 100), (@p0, @p2, 500, 0)", i, taxed, free)
        Using f As New FreightUI.UITaxableCharges
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = #9/1/2035#
            Ctl(Of DateTimePicker)(f, "dtpto").Value = #9/30/2035#
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            ' Only the taxable charge line is listed for this client.
            Assert.Equal({"AGENCY " & t & " 800 100"}, Table(f, "dsInvoice", "dtTaxableCharges").Rows.Cast(Of DataRow).Where(Function(r) CStr(r("ClientName")) = "TAXED " & t).Select(Function(r) r("ChargeName") & " " & CDec(r("Amount")).ToString("0") & " " & CDec(r("Tax")).ToString("0")).ToArray())
        End Using
        Using f As New FreightUI.UITaxCalculations
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = #9/1/2035#
            Ctl(Of DateTimePicker)(f, "dtpto").Value = #9/30/2035#
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            Assert.Equal(800D, CDec(Table(f, "dsOtherExpenses", "dtTaxable").Rows(0)("taxableincome")))
            Assert.Equal({"100"}, Table(f, "dsOtherExpenses", "dtTaxes").Rows.Cast(Of DataRow).Where(Function(r) CStr(r("taxname")) = "VAT " & t).Select(Function(r) CDec(r("tax")).ToString("0")).ToArray())
            Assert.Equal(1300D, CDec(Table(f, "dsOtherExpenses", "dtIncome").Rows(0)("totalIncome")))
        End Using
    End Sub

    <Fact>
    Public Sub StartPageCopy_ListsOutgoingPackagesAndMyOpenTasks()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "DISPATCH " & t)
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (CURDATE(), @p0)", "SP" & t)
        Dim h As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", m, client, "SPH" & t)
        Dim pkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, NoOfPkgs, PkgQtyLeft) VALUES (@p0, @p1, 'BALES', 5, 5)", h, client)
        ' Two of the five bales are marked outgoing under a tagged release number.
        TestData.Insert("INSERT INTO outgoingpackages (PackageID, OutgoingQty, CargoReleaseNo) VALUES (@p0, 2, @p1)", pkg, "CR" & t)
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES ('AMA', @p0)", "TASKER" & t)
        For Each task In {"STUFF CONTAINER " & t, "CLEAR CARGO " & t}
            ' taskEnd lies LENGTH(name) days ahead; the STUFF task gets 100% complete and the
            ' other 40%, so only the clear-cargo task remains open.
            Dim id As Integer = TestData.Insert("INSERT INTO projecttasks (Norrarixid, taskname, taskEnd, percentComplete) VALUES (@p0, @p1, CURDATE() + INTERVAL LENGTH(@p1) DAY, IF(@p1 LIKE 'STUFF%', 100, 40))", h, task)
            TestData.Insert("INSERT INTO projecttaskteams (projecttaskid, employeeid) VALUES (@p0, @p1)", id, emp)
        Next
        Dim modMain As Type = GetType(FreightUI.StartPageCopy).Assembly.GetType("FreightUI.ModMain")
        ' The screen reads shared module fields, so their current values are saved here, set for
        ' this test, and restored in Finally so later tests see them unchanged.
        Dim was() As Object = {modMain.GetField("WarehouseUse").GetValue(Nothing), modMain.GetField("myEmployeeID").GetValue(Nothing)}
        modMain.GetField("WarehouseUse").SetValue(Nothing, "WarehouseExclusive")
        modMain.GetField("myEmployeeID").SetValue(Nothing, emp)
        Try
            Using f As New FreightUI.StartPageCopy
                ' Messages shown while loading are not asserted on this screen.
                Answering(Sub() f.Show())
                Dim outgoing = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvOutgoingPackages").Objects.Cast(Of outgoingitem)
                Assert.Equal({2}, outgoing.Where(Function(o) o.CargoReleaseNo = "CR" & t).Select(Function(o) o.OutgoingQty).ToArray())
                ' The completed task is left out of the assignment list.
                Assert.Equal({"CLEAR CARGO " & t}, Texts(f, "lvAssignment", 0))
            End Using
        Finally
            modMain.GetField("WarehouseUse").SetValue(Nothing, was(0))
            modMain.GetField("myEmployeeID").SetValue(Nothing, was(1))
        End Try
    End Sub

    <Fact>
    Public Sub PurgeDatabase_RemovesOldMastersAndOfficeExpensesOnly()
        TestDatabase.Use()
        Dim t As String = Tag()
        Dim old As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES ('2001-03-03', @p0)", "OLD" & t)
        Dim h As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading) VALUES (@p0, @p1)", old, "OLDH" & t)
        TestData.Insert("INSERT INTO packages (norrarixid, description) VALUES (@p0, 'OLD CRATE')", h)
        TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (CURDATE(), @p0)", "NEW" & t)
        ' Two office expenses with one tag: 10 in the old range and 20 dated today.
        TestData.Insert("INSERT INTO expensestransactions (expenseamount, expensedate, DescribeExpense) VALUES (10, '2001-03-04', @p0), (20, CURDATE(), @p0)", "PURGE " & t)
        ' One day younger than three years, so this master is still too recent to purge.
        Dim young As Date = Now.Date.AddYears(-3).AddDays(1)
        TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (@p0, @p1)", young, "YOUNG" & t)
        Using f As New FreightUI.UIPurgeDatabase
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of DateTimePicker)(f, "dtpFrom").Value = young
            Ctl(Of DateTimePicker)(f, "dtpTo").Value = young
            Ctl(Of CheckBox)(f, "chkMaster").Checked = True
            ' Purging a range inside the last three years is refused, and the next line checks the
            ' master is still there.
            Assert.Equal({"Cannot delete: Cannot delete records less than 3 years"}, Answering(Sub() Click(f, "btnPurge"), yes:=True))
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM oceanmasters WHERE BillOfLading = @p0", "YOUNG" & t)))
            Ctl(Of DateTimePicker)(f, "dtpFrom").Value = #1/1/2001#
            Ctl(Of DateTimePicker)(f, "dtpTo").Value = #12/31/2001#
            Ctl(Of CheckBox)(f, "chkMaster").Checked = True
            Ctl(Of CheckBox)(f, "chkbxOfficeExpenses").Checked = True
            ' The deletion question's text varies, so any message starting with Deletion is
            ' reduced to that caption before comparing.
            Assert.Equal({"Deletion Confirmation", "Purged: Master deleted", "Purged: Office expenses deleted"},
                         Answering(Sub() Click(f, "btnPurge"), yes:=True).Select(Function(m) If(m.StartsWith("Deletion"), "Deletion Confirmation", m)).ToArray())
        End Using
        ' The old master and its house are gone while today's master remains.
        Assert.Equal({0L, 0L, 1L}, {CLng(Scalar("SELECT COUNT(*) FROM oceanmasters WHERE BillOfLading = @p0", "OLD" & t)), CLng(Scalar("SELECT COUNT(*) FROM norrarix WHERE norrarixid = @p0", h)),
                                    CLng(Scalar("SELECT COUNT(*) FROM oceanmasters WHERE BillOfLading = @p0", "NEW" & t))})
        ' Only the 20 expense survives, so the 10 from the old range was removed.
        Assert.Equal(20D, CDec(Scalar("SELECT SUM(expenseamount) FROM expensestransactions WHERE DescribeExpense = @p0", "PURGE " & t)))
    End Sub

    <Fact>
    Public Sub StartPage_TransferRecordsTheSelectedMasterNotTheOneClickedBefore()
        TestDatabase.Use()
        Dim t As String = Tag()
        ' Both masters are due yesterday with status Expected, so both appear in lvConsolidations.
        Dim first As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, Status) VALUES (CURDATE() - INTERVAL 1 DAY, @p0, 'Expected')", "TA" & t)
        Dim second As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, Status) VALUES (CURDATE() - INTERVAL 1 DAY, @p0, 'Expected')", "TB" & t)
        Using f As New FreightUI.StartPage
            Answering(Sub() f.Show())
            Settling()
            Dim rows = Ctl(Of ListView)(f, "lvConsolidations").Items.Cast(Of ListViewItem)
            rows.Single(Function(i) i.Text = "TA" & t).Selected = True
            ' The click handler runs while only the first master is selected.
            Raise(f, "lvConsolidations_Click")
            ' The selection moves to the second master as Home or End moves it, with no click.
            rows.Single(Function(i) i.Text = "TA" & t).Selected = False
            rows.Single(Function(i) i.Text = "TB" & t).Selected = True
            ' Discharge is raised with the second master selected; the counts below expect a
            ' Transferred event on the second and no tracking on the first.
            Raise(f, "btnDischarge_Click")
        End Using
        Assert.Equal({0L, 1L}, {CLng(Scalar("SELECT COUNT(*) FROM oceanmastertracking WHERE oceanmasterid = @p0", first)),
                               CLng(Scalar("SELECT COUNT(*) FROM oceanmastertracking WHERE oceanmasterid = @p0 AND eventname = 'Transferred'", second))})
    End Sub

End Class
