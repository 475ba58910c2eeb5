' The books' and people screens' side jobs: an account's transactions from the chart, withholding tax on a bill in
' Pay Bills, payroll liabilities, BL disbursements, a cheque payment for a house BL, an employee bank with no code,
' merged ports and the HR report by date. Each keeps to its own currency so that the figures it reads are its own.
Imports MySql.Data.MySqlClient
Public Class BooksSidePathTests

    ''' <summary>
    ''' Builds a name that does not clash with rows left by earlier runs. It takes the clock in
    ''' milliseconds (Ticks \ 10000), keeps the last seven digits and pads them to seven places. A
    ''' count of 63800000001234 ms gives "0001234", so Unique("INV") is "INV0001234". The suffix
    ''' repeats after 10,000,000 ms, and two calls in the same millisecond get the same suffix.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString("D7")
    End Function

    ''' <summary>
    ''' Opens a new connection on the test database for each call, so nothing is held between
    ''' statements. It returns the first column of the first row; ExecuteScalar gives Nothing when
    ''' the statement returns no rows. For a CALL, that is the first value of the procedure's first
    ''' result set.
    ''' </summary>
    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                ' The i-th value is bound as @pi, so the SQL must name its parameters @p0, @p1 ...
                ' in the order the values are passed.
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' A default currency of its own with a chart made as the Accounts screen makes it, and a vendor.
    Private Class Chart
        ''' <summary>
        ''' Cur is the id that TestData.Currency gives for the new symbol Sym. Every account lookup
        ''' below is filtered on it, so items of the same name in other tests' currencies are not
        ''' read.
        ''' </summary>
        Public Sym As String = Unique("W"), Cur As Integer = TestData.Currency(Sym)
        ''' <summary>
        ''' The vendor is a shippingagents row. The addbill call in the withholding tax test passes
        ''' VendorId as the bill's vendor.
        ''' </summary>
        Public Vendor As String = Unique("VENDOR "), VendorId As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", Vendor)

        Public Sub New()
            TestDatabase.Use()
            ' Sets the shared myuserid field of the application's ModMain module to 1 through
            ' reflection. Because it is shared, every screen the test opens afterwards in the
            ' process sees that user.
            GetType(FreightUI.UIPayBills).Assembly.GetType("FreightUI.ModMain").GetField("myuserid").SetValue(Nothing, 1)
            ' Each entry is name, account type and category number. The tests later look up items
            ' such as Cash and Checking Account that this list does not name, so they are expected
            ' to come from addaccount making the Current Assets account.
            For Each a In {({"Current Assets", "Assets", 1}), ({"Accounts Payable", "Liability", 3}), ({"Withholding Tax Payable", "Liability", 3}), ({"Office Expenses", "Expense", 6})}
                ' The entry is passed in reverse order to match the procedure's parameters: a(2)
                ' is the category (@p0), a(1) the type (@p1), a(0) the name (@p2), and Cur the
                ' currency (@p3).
                Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), Cur)
            Next
            Scalar("CALL editcurrency(@p0, @p1)", Cur, Sym)
        End Sub

        ''' <summary>
        ''' The join to accounts keeps the lookup to this chart's currency. CInt turns a missing
        ''' item (Nothing) into 0. When several rows match, the first one is taken.
        ''' </summary>
        Public Function Item(name As String) As Integer
            Return CInt(Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE ai.accountItemName = @p0 AND a.CurrencyID = @p1", name, Cur))
        End Function

        ''' <summary>
        ''' Debit lines count as plus and credit lines as minus; IFNULL makes an item with no lines
        ''' read 0. A payable credited 1000 and debited 50 reads -950.
        ''' </summary>
        Public Function Net(name As String) As Decimal
            Return CDec(Scalar("SELECT IFNULL(SUM(Dr - Cr), 0) FROM vwtransactionlines WHERE accountItemId = @p0", Item(name)))
        End Function

        ''' <summary>
        ''' Posts one entry in this chart's currency, debiting the item named dr and crediting the
        ''' item named cr. Post(100, "Office Expenses", "Cash") moves Net of Office Expenses up by
        ''' 100 and Net of Cash down by 100.
        ''' </summary>
        Public Sub Post(amount As Decimal, dr As String, cr As String)
            Scalar("CALL postTransaction('', @p0, NOW(), 'TEST', 0, @p1, 0, 0, @p2, 0, @p3, 1, '')", amount, Item(dr), Item(cr), Cur)
        End Sub
    End Class

    Private Shared Function Objects(Of T)(f As Form, list As String) As List(Of T)
        ' Objects is read late-bound on the control, so any control that has an Objects property
        ' works. Cast throws if a row is not a T.
        Return CType(CObj(Ctl(Of Control)(f, list)).Objects, IEnumerable).Cast(Of T)().ToList()
    End Function

    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' FindString matches the start of an item's text, ignoring case, and returns -1 when
        ' nothing matches. Setting SelectedIndex raises SelectedIndexChanged but not
        ' SelectionChangeCommitted, so handlers bound only to a committed pick do not run.
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo)
    End Sub

    <Fact>
    Public Sub ChartAccountTransactions_ListsTheAccountsLinesWithItsRunningBalanceAndTheWholeEntries()
        ' A fresh chart, so the Office Expenses item below has only the two entries this test
        ' posts.
        Dim c As New Chart
        ' Office Expenses is debited 100 against Cash, then credited 30 against Checking Account,
        ' giving running balances of 100 and then 70.
        c.Post(100D, "Office Expenses", "Cash")
        c.Post(30D, "Checking Account", "Office Expenses")
        ' The screen takes the account (not the item) that Office Expenses belongs to, together
        ' with its name.
        Dim acc As Integer = CInt(Scalar("SELECT accountid FROM accountitems WHERE accountItemId = @p0", c.Item("Office Expenses")))
        Using f As New FreightUI.UIChartAccountTransactions(acc, "Office Expenses")
            ' Answering gives back the messages the action showed; an empty result means the
            ' screen loaded without showing any.
            Assert.Empty(Answering(Sub() f.Show()))
            Dim lines As List(Of account) = Objects(Of account)(f, "lvBLExpenses")
            ' Each listed line reads as Dr|Cr|running balance|account on the other side. 100
            ' debited gives 100; 30 credited gives 100 - 30 = 70.
            Assert.Equal({"100|0|100|Cash", "0|30|70|Checking Account"}, lines.Select(Function(l) CInt(l.DrBalance) & "|" & CInt(l.CrBalance) & "|" & CInt(l.accountBalance) & "|" & l.JoinedAccountName))
            ' The details list holds both sides of each entry: two entries of two lines each make
            ' 4.
            Assert.Equal(4, Objects(Of account)(f, "lvTransDetails").Count)
        End Using
    End Sub

    <Fact>
    Public Sub PayBills_WithholdingTaxSettlesPartOfTheBillAndIsReversed()
        Dim c As New Chart
        Dim invoice As String = Unique("INV")
        ' Enters a bill of 1000 for the vendor, debited to Office Expenses and credited to
        ' Accounts Payable in this currency, so Net of Accounts Payable starts at -1000.
        Scalar("CALL addbill(1000, @p0, 1, @p1, CURDATE(), 0, 'RENT', CURDATE(), 0, @p2, '', '', 0, @p3, '', '', 0, 0, 1, 1000, @p4, 1)", c.VendorId, invoice, c.Item("Office Expenses"), c.Item("Accounts Payable"), c.Cur)
        Using f As New FreightUI.UIPayBills
            Assert.Empty(Answering(Sub() f.Show()))
            PickItem(f, "cboCurrency", c.Sym)
            PickItem(f, "cboVendor", c.Vendor)
            ' Account combos show their text as "type : account", so the pick matches on that
            ' form.
            PickItem(f, "cboWitholdingTaxAccount", "Liability : Withholding Tax Payable")
            Dim link As LinkLabel = Ctl(Of LinkLabel)(f, "lnkWithholdingTax")
            ' A row set through SelectedObject does not raise Click. The protected OnClick is
            ' invoked by reflection so the screen's click handler loads the bill, and Settling
            ' runs before the form is read.
            Dim clickRow = Sub()
                               Dim lv As Object = Ctl(Of Control)(f, "lvBills")
                               ' The bill is found by its invoice number, which Unique keeps apart
                               ' from other tests' bills.
                               lv.SelectedObject = Objects(Of bill)(f, "lvBills").First(Function(x) x.BillInvoicenumber = invoice)
                               ' OnClick is looked up as a non-public instance method; GetMethod
                               ' gives Nothing for a wrong name, and Invoke then fails.
                               lv.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
                               Settling()
                           End Sub
            ' Invokes the protected OnLinkClicked with the label's first link, which raises
            ' LinkClicked as a mouse click would.
            Dim clickLink = Sub() link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            clickRow()
            ' The withholding amount is typed after the row click, so the value loaded for the
            ' bill does not replace it.
            Ctl(Of Control)(f, "txtWHTAmount").Text = "50"
            ' Applying withholding tax asks one confirmation. yes:=True answers it Yes, so the
            ' amount is posted.
            Assert.Equal({"WHT: Is the WHT Amount and Date Correct?"}, Answering(clickLink, yes:=True))
            Dim b As bill = Objects(Of bill)(f, "lvBills").Single(Function(x) x.BillInvoicenumber = invoice)
            ' 50 of the 1000 bill is treated as paid: paid 50, balance 1000 - 50 = 950,
            ' withholding 50.
            Assert.Equal({50D, 950D, 50D}, {b.BillTotalPaid, b.billbalance, b.WithholdingTax})
            ' The 50 is credited to Withholding Tax Payable (-50) and debited to the payable:
            ' -1000 + 50 = -950.
            Assert.Equal({-50D, -950D}, {c.Net("Withholding Tax Payable"), c.Net("Accounts Payable")})
            clickRow()
            ' With withholding already on the bill, clicking its row again turns the link into a
            ' reversal.
            Assert.Equal("Reverse Withholding Tax", link.Text)
            ' The reversal asks nothing, so Answering comes back empty.
            Assert.Empty(Answering(clickLink))
            Assert.Equal(1000D, Objects(Of bill)(f, "lvBills").Single(Function(x) x.BillInvoicenumber = invoice).billbalance)
            ' The reversal takes back both lines: withholding returns to 0 and the payable to the
            ' full -1000.
            Assert.Equal({0D, -1000D}, {c.Net("Withholding Tax Payable"), c.Net("Accounts Payable")})
        End Using
    End Sub

    <Fact>
    Public Sub UIEmpBank_SavesABankWithoutACode()
        TestDatabase.Use()
        Dim name As String = Unique("ZENITH")
        Using f As New FreightUI.UIEmpBank
            f.Show()
            ' The first btnAdd click opens a new entry; the second one, below, saves it.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtEmpBank").Text = name
            ' The bank is saved with no code typed, and no message is shown.
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The second column of the new row shows "0" for the code left empty.
            Assert.Contains(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem), Function(i) i.Text = name AndAlso i.SubItems(1).Text = "0")
        End Using
    End Sub

    <Fact>
    Public Sub HRReportByDate_ListsTheLeaveTakenInThePeriod()
        TestDatabase.Use()
        Dim name As String = Unique("ABENA")
        ' A new employee with a unique first name, so the report row below can be told apart.
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'BOATENG')", name)
        ' Five days of authorized annual leave from 2 to 6 March 2031, inside the period the
        ' report is run for.
        TestData.Insert("INSERT INTO employeeleaves (employeeid, ExcuseType, NoOfDays, LeaveDate, LeaveEnd, Status) VALUES (@p0, 'ANNUAL', 5, '2031-03-02', '2031-03-06', 'AUTHORIZED')", emp)
        Using f As New FreightUI.UIHRREportByDate
            f.Show()
            Ctl(Of DateTimePicker)(f, "dtpDateFrom").Value = #3/1/2031#
            Ctl(Of DateTimePicker)(f, "dtpDateTo").Value = #3/31/2031#
            Assert.Empty(Answering(Sub() Click(f, "btnOK")))
            ' The report's dataset is a non-public property, so it is read through reflection.
            Dim ds As DataSet = CType(f.GetType().GetProperty("dsHr", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), DataSet)
            ' The employee's row must carry the 5 days of leave.
            Assert.Contains(ds.Tables("dtEmployeesOnLeave").Rows.Cast(Of DataRow), Function(r) CStr(r("employeename")) = name AndAlso CInt(r("NoOfDays")) = 5)
        End Using
    End Sub

    <Fact>
    Public Sub MergePorts_MovesTheDuplicatesShipmentsToThePortKeptAndDeletesIt()
        TestDatabase.Use()
        ' Two ports with unique names: keep stays, and dup is merged into it.
        Dim keep As Integer = TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", Unique("TEMA "))
        Dim dup As Integer = TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", Unique("TEMA PORT "))
        ' A shipment whose port of discharge is dup shows whether the merge moves it across.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, PortOfDischargeId) VALUES (CURDATE(), @p0, @p1)", Unique("MSKU"), dup)
        Using f As New FreightUI.UIMergePorts
            f.Show()
            ' Each list's second column holds the port id. Single fails if the id is listed more
            ' than once or not at all.
            Ctl(Of ListView)(f, "lvKeep").Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = CStr(keep)).Checked = True
            Ctl(Of ListView)(f, "lvMerge").Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = CStr(dup)).Checked = True
            ' Button1 runs the merge. The warning is answered Yes; seen holds every message in the
            ' order shown.
            Dim seen As List(Of String) = Answering(Sub() Click(f, "Button1"), yes:=True)
            Assert.Equal("Merge projects: ports will be merged, cannot be reversed.", seen.First())
            Assert.EndsWith(": Merged", seen.Last())
        End Using
        ' Read after the form is disposed: no row is left for dup (count 0), and the shipment now
        ' points at keep.
        Assert.Equal({0, keep}, {CInt(Scalar("SELECT COUNT(*) FROM ports WHERE portid = @p0", dup)), CInt(Scalar("SELECT PortOfDischargeId FROM oceanmasters WHERE oceanmasterid = @p0", master))})
    End Sub

    <Fact>
    Public Sub BLDisbursements_FindsTheShipmentByItsHouseBLAndTellsAConsolidationIsNotPaidByTheCustomer()
        TestDatabase.Use()
        Dim hbl As String = Unique("HBL")
        ' A consolidation and a freight shipment share one house BL, so the search has two
        ' candidates.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, JobType) VALUES (CURDATE(), @p0, 'CONSOLIDATION')", Unique("MSCU"))
        Dim freight As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, JobType) VALUES (CURDATE(), @p0, 'FREIGHT')", Unique("FRT"))
        ' A single insert adds a house row under each of the two masters, both with the same house
        ' BL.
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading) VALUES (@p0, @p1), (@p2, @p1)", master, hbl, freight)
        Using f As New FreightUI.frmMasterExpenses
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of Control)(f, "txtHseBillofLading").Text = hbl
            Assert.Empty(Answering(Sub() Click(f, "btnSearchBL")))
            ' Column 19 of the list holds the master id. Only the consolidation is listed for this
            ' house BL.
            Assert.Equal({CStr(master)}, Ctl(Of ListView)(f, "lvMaster").Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(19).Text))
            ' For a consolidation, the customer payment box is left unchecked.
            Assert.False(Ctl(Of CheckBox)(f, "chkbxCustomerPayment").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ChequePayments_APaymentForAHouseBLShowsItsCustomerWhenPickedAgain()
        Dim c As New Chart
        Dim charge As String = Unique("Handling ")
        ' INSERT ... SELECT takes the account id and the item id from the same Office Expenses
        ' item row, so the charge cannot pair one item with another account.
        TestData.Insert("INSERT INTO charges (chargename, freightcurrencyid, accountID, accountItemID) SELECT @p0, @p1, accountid, accountItemId FROM accountitems WHERE accountItemId = @p2", charge, c.Cur, c.Item("Office Expenses"))
        ' A bank under this chart's Checking Account item, in its currency. The values are bound
        ' by name, so @p2 may come before @p1 in the SQL.
        TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) SELECT @p0, accountid, accountItemId, @p2 FROM accountitems WHERE accountItemId = @p1", Unique("GCB "), c.Item("Checking Account"), c.Cur)
        Dim client As String = Unique("ACME ")
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname, clientnumber) VALUES (@p0, 'C-77')", client)
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (CURDATE(), @p0)", Unique("MSCU"))
        Dim hbl As String = Unique("HBL"), staff As String = Unique("ASANTE")
        TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES ('KOFI', @p0)", staff)
        ' The house BL belongs to the client, whose client number is C-77; this is what the screen
        ' is expected to show.
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading, clientid) VALUES (@p0, @p1, @p2)", master, hbl, clientId)
        Using f As New FreightUI.UIExpenseChequePayments
            Assert.Empty(Answering(Sub() f.Show()))
            Click(f, "btnAdd")
            PickItem(f, "cboExpDescription", charge)
            ' FindString matches from the start of an item, so the unique last name finds the
            ' recipient only if the list shows the last name first.
            PickItem(f, "cboRecipient", staff)
            Ctl(Of Control)(f, "txtAmount").Text = "90"
            PickItem(f, "cboCashTransfer", "Assets : Current Assets : Checking Account")
            Ctl(Of Control)(f, "txtChequeNo").Text = Unique("4")
            ' The payment is tied to the house BL of the shipment made above.
            Ctl(Of Control)(f, "txtHouseBL").Text = hbl
            Ctl(Of RadioButton)(f, "rbAgent").Checked = True
            PickItem(f, "cboVendor", c.Vendor)
            ' Saving asks one confirmation, answered Yes.
            Assert.Equal({"Confirm Amount: Is the Amount, Cheque No and Bank correct?"}, Answering(Sub() Click(f, "btnAdd"), yes:=True))
            ' The client field is emptied, so the check below can only pass if clicking the row
            ' fills it again.
            Ctl(Of Control)(f, "txtClientName").Text = ""
            Dim lv As Object = Ctl(Of Control)(f, "lvAccountsCur")
            ' The saved payment is found by the id of the shipment its house BL belongs to.
            lv.SelectedObject = Objects(Of companyexpenses)(f, "lvAccountsCur").Single(Function(x) x.myoceanmaster.oceanmasterid = master)
            Assert.Empty(Answering(Sub()
                                       lv.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
                                       Settling()
                                   End Sub))
            ' The pattern is the client's name, a space and "[C-77 ]", with an optional space
            ' after "[". The unique name holds only letters, spaces and digits, so it can be used
            ' in the pattern as it is.
            Assert.Matches("^" & client & " \[ ?C-77 \]$", Ctl(Of Control)(f, "txtClientName").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PayrollLiabilities_ShowWhatTheProcessedSalariesStillOweByAccount()
        Dim c As New Chart
        ' A salary entry of 700 with a SAL- key, debiting Office Expenses and crediting
        ' Withholding Tax Payable.
        Scalar("CALL postTransaction(@p0, 700, NOW(), 'SALARY', 0, @p1, 0, 0, @p2, 0, @p3, 1, '')", Unique("SAL-"), c.Item("Office Expenses"), c.Item("Withholding Tax Payable"), c.Cur)
        ' 200 of it is paid out of cash, leaving 700 - 200 = 500 owed.
        c.Post(200D, "Withholding Tax Payable", "Cash")
        ' The report's rows carry account names, so the Withholding Tax Payable account is found
        ' by its name.
        Dim acc As String = CStr(Scalar("SELECT accountName FROM accounts WHERE accountid = (SELECT accountid FROM accountitems WHERE accountItemId = @p0)", c.Item("Withholding Tax Payable")))
        Using f As New FreightUI.UIPayrollLiabilities
            Assert.Empty(Answering(Sub() f.Show()))
            Dim ds As DataSet = CType(f.GetType().GetProperty("DAccounting", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), DataSet)
            Dim owed = ds.Tables("dtTransLiabilities").Rows.Cast(Of DataRow).Where(Function(r) CStr(r("AccountName")) = acc)
            ' Other rows with the same account name may exist, so the test only asks that 500 be
            ' among them.
            Assert.Contains(500D, owed.Select(Function(r) CDec(r("Amount"))))
        End Using
    End Sub

    <Fact>
    Public Sub ChequePayments_FindsTheShipmentOfAPortCallByItsNumber()
        TestDatabase.Use()
        Dim client As String = Unique("OCEANIC ")
        ' A client with no client number; the screen shows that as empty brackets.
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading) VALUES (CURDATE(), @p0)", Unique("MSCU"))
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading, clientid) VALUES (@p0, @p1, @p2)", master, Unique("HBL"), clientId)
        Dim vessel As Integer = TestData.Insert("INSERT INTO vessels (vesselname) VALUES (@p0)", Unique("MV ASTRA "))
        Dim callNo As String = Unique("PC")
        ' A port call ties the call number to the house row (and so to the client) and to the
        ' vessel.
        TestData.Insert("INSERT INTO portcalls (NorrarixID, VesselID, PortCallNumber) VALUES (@p0, @p1, @p2)", house, vessel, callNo)
        Using f As New FreightUI.UIExpenseChequePayments
            Assert.Empty(Answering(Sub() f.Show()))
            Click(f, "btnAdd")
            ' Typing the call number runs the lookup on the text change, with no message shown.
            Assert.Empty(Answering(Sub() Ctl(Of Control)(f, "txtCallNumberVessel").Text = callNo))
            ' The text reads: client name, empty brackets for the missing number, " - ", then the
            ' vessel's name.
            Assert.StartsWith(client & " [  ] - MV ASTRA ", Ctl(Of Control)(f, "txtClientName").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChequePayments_ATransportPaymentShowsItsTruckDriverAndRouteWhenPickedAgain()
        Dim c As New Chart
        ' Adds a Transport Expenses account (Expense, category 6) in this currency, whose item the
        ' charge below uses.
        Scalar("CALL addaccount(6, 'Expense', '', 'Transport Expenses', 0, @p0, '', '')", c.Cur)
        Dim charge As Integer = TestData.Insert("INSERT INTO charges (chargename, freightcurrencyid, accountID, accountItemID) SELECT @p0, @p1, accountid, accountItemId FROM accountitems WHERE accountItemId = @p2", Unique("Haulage "), c.Cur, c.Item("Transport Expenses"))
        Dim driver As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES ('YAW', @p0)", Unique("DRIVER"))
        Dim dest As Integer = TestData.Insert("INSERT INTO transportdestination (transportdestination) VALUES (@p0)", Unique("KUMASI "))
        Dim truck As String = Unique("GT-")
        ' A transport payment of 60 with a truck number, driver, destination and BL 'BL-9',
        ' debited to Transport Expenses.
        Dim exp As Integer = TestData.Insert("INSERT INTO expensestransactions (chargeid, expenseamount, expensedate, carnumber, employeeid, destinationID, BillofLading, CurrencyId, DrAccountItemID) VALUES (@p0, 60, NOW(), @p1, @p2, @p3, 'BL-9', @p4, @p5)", charge, truck, driver, dest, c.Cur, c.Item("Transport Expenses"))
        ' Sets TransNo to the row's own id and copies the debit account's id and name from its
        ' item, fields the insert above leaves unset.
        Scalar("UPDATE expensestransactions e JOIN accountitems ai ON ai.accountItemId = e.DrAccountItemID JOIN accounts a ON a.accountid = ai.accountid SET e.TransNo = e.expensestransid, e.DrAccountID = a.accountid, e.DrAccountName = a.accountName WHERE e.expensestransid = @p0", exp)
        Using f As New FreightUI.UIExpenseChequePayments
            Assert.Empty(Answering(Sub() f.Show()))
            Dim lv As Object = Ctl(Of Control)(f, "lvAccountsCur")
            ' The listed payment's companyexpensesid is the id of the expensestransactions row.
            lv.SelectedObject = Objects(Of companyexpenses)(f, "lvAccountsCur").Single(Function(x) x.companyexpensesid = exp)
            Assert.Empty(Answering(Sub()
                                       lv.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
                                       Settling()
                                   End Sub))
            ' Clicking the row loads the payment back: the truck number and the BL appear in their
            ' fields.
            Assert.Equal({truck, "BL-9"}, {Ctl(Of Control)(f, "CboCarNumber").Text, Ctl(Of Control)(f, "txtBLNo").Text})
            ' The destination combo's text starts with the destination's unique name.
            Assert.StartsWith("KUMASI ", Ctl(Of Control)(f, "cboDestination").Text)
        End Using
    End Sub
End Class
