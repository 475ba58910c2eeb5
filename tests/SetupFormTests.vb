' The setup list screens: on each, a new row is entered, saved, and then listed.
Public Class SetupFormTests

    ''' <summary>
    ''' Appends the clock's milliseconds, cut to their last seven digits, so names rarely match rows
    ''' left by earlier runs. For example, Ticks 123456789012345 gives 12345678901 ms, the suffix is
    ''' 5678901, and Unique("VAT") is "VAT5678901". The suffix repeats every 10,000,000 ms. Two
    ''' calls within the same millisecond share it, so names made in one test differ only by their
    ''' prefixes.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        ' Mod binds tighter than &, so only the number is cut to seven digits before it is
        ' appended. Digits are unchanged by ToUpper, which is why tests that compare upper-cased
        ' row text pass an upper-case prefix.
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    ''' <summary>
    ''' ComboBox.FindString matches the start of an item's text and ignores case. The first item
    ''' beginning with the given text is picked, so a last name or a single letter is enough.
    ''' </summary>
    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' FindString returns -1 when nothing matches, and that clears the selection, so the
        ' assertion below is what stops the test. Setting SelectedIndex also raises the combo's
        ' change event, which runs whatever the form does on a new selection.
        c.SelectedIndex = c.FindString(text)
        ' On failure the message lists each item's displayed text, joined by " | ", to show what
        ' the combo did offer.
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
    End Sub

    ' Each step must pass without a message box; one that shows fails the test instead of blocking it.
    Private Shared Sub Quietly(action As Action)
        Assert.Empty(Answering(action))
    End Sub

    ''' <summary>
    ''' Returns the first-column text of each row of lvResults, in list order. The save tests
    ''' compare this with the names they entered.
    ''' </summary>
    Private Shared Function Listed(f As Form) As String()
        Return Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    ''' <summary>
    ''' Pattern of the btnAdd screens below: btnAdd is clicked once before the fields are filled and
    ''' once after. Only the second click is expected to save, as the label check after it shows.
    ''' </summary>
    <Fact>
    Public Sub AddShippingLine_SavesALineAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("MAERSK")
        Using f As New FreightUI.AddShippingLine
            ' Showing the form runs its load code, which must finish without any message box.
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            ' Text is set through the base Control type, so cboCountry gets typed text rather than
            ' a picked item.
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtCity").Text = "Copenhagen"
            Ctl(Of Control)(f, "cboCountry").Text = "Denmark"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Equal with a one-item array requires the list to hold exactly the new line after the
            ' save, with no other rows.
            Assert.Equal({name}, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddVessel_SavesAVesselOfALineAndListsIt()
        TestDatabase.Use()
        Dim line As String = Unique("MSC")
        Dim name As String = Unique("ANNA")
        ' The line is stored through its class, not its screen, so the vessel screen can offer it.
        ' myUser is set before the add.
        Dim msc As New shippingline(0, line, "", "Geneva", "", "", "", "", "Switzerland", "Shipline") With {.myUser = New User(1)}
        ' addshippingline must return True, and doing it inside Quietly fails the test if it shows
        ' a message.
        Quietly(Sub() Assert.True(msc.addshippingline()))
        Using f As New FreightUI.AddVessel
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            ' The line name is unique, so the prefix match lands on this line and not on an older
            ' one.
            PickItem(f, "cboShippingLine", line)
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Equal({name}, Listed(f))
            ' Column 1 of the vessel row holds the name of its line.
            Assert.Equal(line, Ctl(Of ListView)(f, "lvResults").Items(0).SubItems(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddVessel_RefusesAVesselWithoutAName()
        TestDatabase.Use()
        Using f As New FreightUI.AddVessel
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            ' With the name left empty, the saving click must show exactly one message box, with
            ' this text. The refusal is read from the captured messages, not from the label.
            Assert.Equal({"Value Required: Please enter the vessel name"}, Answering(Sub() Click(f, "btnAdd")))
        End Using
    End Sub

    <Fact>
    Public Sub AddTerminal_SavesATerminalOfAPortAndListsIt()
        TestDatabase.Use()
        Dim portName As String = Unique("LomePort")
        Dim name As String = Unique("LCT")
        ' The port is added before the screen is built, so the port combo can list it.
        Quietly(Sub() Assert.True(New port(0, portName, Unique("L"), "Lome", "Togo").addport()))
        Using f As New FreightUI.AddTerminal("")
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            ' The upper-cased port name still matches, since FindString ignores case.
            PickItem(f, "cboPort", portName.ToUpper)
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Contains, not Equal: the check only needs the new terminal among whatever rows are
            ' listed.
            Assert.Contains(name, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddPackageType_SavesATypeAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("PALLET")
        Using f As New FreightUI.AddPackageType
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Equal({name}, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddTax_SavesATaxAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("VAT")
        Using f As New FreightUI.AddTax
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtRate").Text = "12.5"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items(0)
            ' The name holds only upper-case letters and digits, so upper-casing the row text
            ' ignores just how the screen cases it.
            Assert.Equal(name, row.Text.ToUpper)
            ' The rate is compared as a Decimal, so "12.5" and "12.50" both pass. CDec reads the
            ' text in the current culture.
            Assert.Equal(12.5D, CDec(row.SubItems(1).Text))
        End Using
    End Sub

    <Fact>
    Public Sub AddAgent_SavesAnAgentAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("AGENCY")
        Using f As New FreightUI.AddAgent
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtCity").Text = "Hamburg"
            Ctl(Of Control)(f, "cboCountry").Text = "Germany"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Both sides are upper-cased, so the stored name may come back in any case, but
            ' exactly one row must be listed.
            Assert.Equal({name}, Listed(f).Select(Function(s) s.ToUpper))
        End Using
    End Sub

    <Fact>
    Public Sub IncomeTaxRates_SavesABandAndListsIt()
        TestDatabase.Use()
        ' The ceiling lies between 100000 and 199999. Milliseconds ending in 45678 give 145678, so
        ' a run rarely reuses a band saved before.
        Dim ceiling As Decimal = 100000D + (DateTime.Now.Ticks \ 10000) Mod 100000
        Using f As New FreightUI.IncomeTaxRates
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtSalaryUpto").Text = ceiling.ToString()
            Ctl(Of Control)(f, "txtPercent").Text = "17.5"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Single throws unless exactly one row's first column, read as a Decimal, equals the
            ' ceiling, so a duplicate band also fails the test.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().
                Single(Function(i) CDec(i.Text) = ceiling)
            Assert.Equal(17.5D, CDec(row.SubItems(1).Text))
        End Using
    End Sub

    <Fact>
    Public Sub UIRoles_SavesARoleAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("AUDITOR")
        Using f As New FreightUI.UIRoles
            Quietly(Sub() f.Show())
            ' This screen starts an entry with btnNew and stores it with btnSave instead of
            ' clicking btnAdd twice. The later btnNew screens follow the same order.
            Click(f, "btnNew")
            Ctl(Of Control)(f, "txtRolename").Text = name
            Ctl(Of Control)(f, "txtDescription").Text = "Reads the books"
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Contains lets other roles stay in the list. Both sides are upper-case, since the
            ' name is.
            Assert.Contains(name, Listed(f).Select(Function(s) s.ToUpper))
        End Using
    End Sub

    <Fact>
    Public Sub UITerms_SavesATermAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("NET30-")
        Using f As New FreightUI.UITerms
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            Ctl(Of Control)(f, "txtTermName").Text = name
            Ctl(Of Control)(f, "txtNoOfDays").Text = "30"
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Single fails on zero or several matching rows. The name is already upper case, so
            ' only the row text is upper-cased.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = name)
            ' Column 2 holds the number of days, compared as text.
            Assert.Equal("30", row.SubItems(2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddBank_SavesABankOnItsLedgerAccountAndListsIt()
        TestDatabase.Use()
        Dim symbol As String = Unique("C")
        ' The value TestData.Currency returns for the symbol is stored as the new Asset account's
        ' CurrencyID. The Integer that Insert returns is then used as that account's id for its
        ' item.
        Dim account As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName, CurrencyID) VALUES ('Asset', 'Bank', @p0)", TestData.Currency(symbol))
        TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, 'Checking Account')", account)
        Dim name As String = Unique("ECOBANK")
        Using f As New FreightUI.AddBank
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtAccountNo").Text = "0012345"
            ' Picking the currency raises the combo's change event, which must not show a message.
            ' It is picked before the account.
            Quietly(Sub() PickItem(f, "cboCurrency", symbol))
            ' Account items show type, account name and item name joined by " : ", so the two rows
            ' inserted above appear as this text.
            PickItem(f, "cboAccount", "Asset : Bank : Checking Account")
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = name)
            ' Columns 1 to 3 of the bank row hold the account number, the currency symbol and the
            ' ledger item name.
            Assert.Equal({"0012345", symbol, "Checking Account"}, {row.SubItems(1).Text, row.SubItems(2).Text, row.SubItems(3).Text})
        End Using
    End Sub

    <Fact>
    Public Sub UIFreightSetup_SavesTheCommissionOfACurrencyAndListsIt()
        TestDatabase.Use()
        Dim symbol As String = Unique("F")
        ' Called only for what it does to the database. The symbol is then picked from
        ' cboCurrency.
        TestData.Currency(symbol)
        Using f As New FreightUI.UIFreightSetup
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            PickItem(f, "cboCurrency", symbol)
            Ctl(Of Control)(f, "txtCommissionPercent").Text = "2.5"
            Ctl(Of Control)(f, "txtDocCommission").Text = "40"
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The currency symbol is the row's first column, so the row is found by it. The symbol
            ' is upper case.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = symbol)
            ' Percent and document commission are compared as Decimals, so trailing zeros in the
            ' list do not matter.
            Assert.Equal({2.5D, 40D}, {CDec(row.SubItems(1).Text), CDec(row.SubItems(2).Text)})
        End Using
    End Sub

    <Fact>
    Public Sub UIWarehouseShelf_SavesAShelfOfAWarehouseAndListsIt()
        TestDatabase.Use()
        Dim warehouse As String = Unique("SHED")
        Dim shelfType As String = Unique("RACK")
        Dim code As String = Unique("A1-")
        TestData.Insert("INSERT INTO warehouses (warehousename) VALUES (@p0)", warehouse)
        TestData.Insert("INSERT INTO warehouseshelftypes (ShelfType, Unit, CostPerUnit) VALUES (@p0, 'm2', 5)", shelfType)
        ' The charge name is built from the unique warehouse name, so it is unique too.
        TestData.Insert("INSERT INTO charges (chargename, chargetype) VALUES (@p0, 'CS')", "STORAGE " & warehouse)
        Using f As New FreightUI.UIWarehouseShelf
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            PickItem(f, "cboWarehouse", warehouse)
            Ctl(Of Control)(f, "txtShelfCode").Text = code
            PickItem(f, "cboShelfType", shelfType)
            Ctl(Of Control)(f, "txtQty").Text = "4"
            ' Charge items show the name, then two spaces, a bar and two spaces, then the type.
            ' This text is therefore the charge inserted above with its type CS.
            PickItem(f, "cboCharge", "STORAGE " & warehouse & "  |  CS")
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = code)
            ' Columns 1, 2 and 4 hold warehouse, shelf type and quantity. Column 3 is not checked.
            ' The names are upper case, so the row text is upper-cased.
            Assert.Equal({warehouse, shelfType, "4"}, {row.SubItems(1).Text.ToUpper, row.SubItems(2).Text.ToUpper, row.SubItems(4).Text})
        End Using
    End Sub

    <Fact>
    Public Sub UIAccountSetup_SavesALedgerAccountAndListsIt()
        TestDatabase.Use()
        Dim symbol As String = Unique("A")
        ' The trailing space in the prefix keeps a space before the digits, for example "Current
        ' Assets 5678901".
        Dim category As String = Unique("Current Assets ")
        Dim name As String = Unique("Petty Cash ")
        TestData.Currency(symbol)
        TestData.Insert("INSERT INTO acc_accountcategories (accountCategoryName) VALUES (@p0)", category)
        Using f As New FreightUI.UIAccountSetup
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            Ctl(Of Control)(f, "txtAccountName").Text = name
            ' "Assets" is a type the screen offers; it is not a row inserted here.
            PickItem(f, "cboAccountType", "Assets")
            PickItem(f, "cboCategory", category)
            PickItem(f, "cboCurrency", symbol)
            Ctl(Of Control)(f, "txtBalance").Text = "250"
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The name has lower-case letters, so both sides are upper-cased.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = name.ToUpper)
            ' Column 1 is the type and column 3 the balance. Formatting with "0" makes a stored
            ' 250.00 compare as "250".
            Assert.Equal({"Assets", "250"}, {row.SubItems(1).Text, CDec(row.SubItems(3).Text).ToString("0")})
        End Using
    End Sub

    <Fact>
    Public Sub UIAddBankBranch_SavesABranchOfAPayrollBankAndListsIt()
        TestDatabase.Use()
        Dim bank As String = Unique("GCB")
        Dim name As String = Unique("Osu ")
        TestData.Insert("INSERT INTO payrollempbanks (empbankname) VALUES (@p0)", bank)
        Using f As New FreightUI.UIAddBankBranch
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            ' Picking the bank runs the combo's change event, which must not show a message.
            Quietly(Sub() PickItem(f, "cboBank", bank))
            Ctl(Of Control)(f, "txtBranchName").Text = name
            Ctl(Of Control)(f, "txtBranchCode").Text = "030101"
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The list must hold just this branch. Both sides are upper-cased because the name has
            ' lower-case letters.
            Assert.Equal({name.ToUpper}, Listed(f).Select(Function(s) s.ToUpper))
        End Using
    End Sub

    <Fact>
    Public Sub AddUser_SavesAUserOfAnEmployeeAndListsIt()
        TestDatabase.Use()
        Dim last As String = Unique("MENSAH")
        Dim login As String = Unique("kmensah")
        ' The employee row is inserted before the screen is built, so it exists when the screen
        ' fills its employee combo.
        TestData.Insert("INSERT INTO employees (employeename, employeeLastname) VALUES ('Kofi', @p0)", last)
        Using f As New FreightUI.AddUser
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = "Kofi " & last
            Ctl(Of Control)(f, "txtUserName").Text = login
            Ctl(Of Control)(f, "txtPassword").Text = "secret"
            Ctl(Of Control)(f, "cboUserGroup").Text = "Accounts"
            ' Employee items begin with the last name, a comma and the first name. The
            ' case-insensitive prefix match finds the item whatever its case.
            PickItem(f, "cboEmployee", last & ", KOFI")
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The login is lower case, so the row text is lower-cased to find it. Column 2 holds
            ' the user group typed above.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToLower = login)
            Assert.Equal("Accounts", row.SubItems(2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub UIEmployeeLeaveEntitlement_SavesTheDaysOfAPositionAndListsThem()
        TestDatabase.Use()
        Dim position As String = Unique("Clerk")
        TestData.Insert("INSERT INTO employeepositionclassifications (positionclassificationname) VALUES (@p0)", position)
        Using f As New FreightUI.UIEmployeeLeaveEntitlement
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            PickItem(f, "cboPosition", position)
            ' "ANNUAL" is a leave type the screen offers; it is not inserted here.
            PickItem(f, "cboLeaveType", "ANNUAL")
            Ctl(Of Control)(f, "txtStartDuration").Text = "0"
            Ctl(Of Control)(f, "txtEndDuration").Text = "5"
            Ctl(Of Control)(f, "txtNoOfDays").Text = "21"
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = position.ToUpper)
            ' Column 1 holds the leave type and column 4 the days. Columns 2 and 3 are not
            ' checked.
            Assert.Equal({"ANNUAL", "21"}, {row.SubItems(1).Text, row.SubItems(4).Text})
        End Using
    End Sub

    ' The currency is added as the Currency screen adds it, which gives it its tax table; the category is a seeded one.
    <Fact>
    Public Sub UIAddcharges_SavesAChargeOnItsAccountAndListsIt()
        TestDatabase.Use()
        Dim symbol As String = Unique("H")
        Dim name As String = Unique("HANDLING")
        Dim cur As New freightcurrency(0, "CEDI " & symbol, 1, symbol) With {.freightcurrencyuser = New User(1)}
        Quietly(Sub() Assert.True(cur.addfreightcurrency()))
        ' INSERT ... SELECT takes the new currency's id by its symbol, so the account is tied to
        ' the currency just added. The returned Integer becomes the account id of the item.
        Dim account As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName, CurrencyID) SELECT 'Income', 'Charges', freightcurrencyid FROM freightcurrencies WHERE currencysymbol = @p0", symbol)
        TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, @p1)", account, name & " Income")
        Using f As New FreightUI.UIAddcharges
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            Ctl(Of Control)(f, "txtChargeName").Text = name
            ' "c" selects the first type whose text begins with c, in either case.
            PickItem(f, "cboType", "c")
            PickItem(f, "cboTaxTable", "CEDI " & symbol)
            Ctl(Of Control)(f, "txtRate").Text = "120"
            PickItem(f, "cboCurrency", symbol)
            PickItem(f, "cboAccount", "Income : Charges : " & name)
            PickItem(f, "cboCategory", "CLEARING")
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = name)
            ' Columns 2, 3 and 5 hold the rate, the currency symbol and the account name. The rate
            ' is formatted with "0", so 120.00 compares as "120".
            Assert.Equal({"120", symbol, "Charges"}, {CDec(row.SubItems(2).Text).ToString("0"), row.SubItems(3).Text, row.SubItems(5).Text})
        End Using
    End Sub

    <Fact>
    Public Sub UIAddEmployeeSalary_PutsAnEmployeeOnThePayrollAndListsIt()
        TestDatabase.Use()
        Dim last As String = Unique("BOATENG")
        Dim bank As String = Unique("STANBIC")
        Dim grade As String = Unique("Grade ")
        TestData.Insert("INSERT INTO employees (employeename, employeeLastname) VALUES ('Ama', @p0)", last)
        TestData.Insert("INSERT INTO employeepaygrades (PayGrade) VALUES (@p0)", grade)
        ' The inner Insert runs first and returns the bank's id, which becomes the branch's
        ' empbankid, so the branch belongs to the new bank.
        TestData.Insert("INSERT INTO payrollempbankbranches (branchname, empbankid) VALUES ('Ridge', @p0)", TestData.Insert("INSERT INTO payrollempbanks (empbankname) VALUES (@p0)", bank))
        Using f As New FreightUI.UIAddEmployeeSalary
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            PickItem(f, "cboEmployee", last & ", AMA")
            PickItem(f, "cboPayGrade", grade)
            Ctl(Of Control)(f, "txtBasicSalary").Text = "3500"
            Ctl(Of Control)(f, "txtSSFNo").Text = "C0123"
            ' The bank is picked before the branch, since the branch inserted above belongs to
            ' this bank. The change event this raises must not show a message.
            Quietly(Sub() PickItem(f, "cboBank", bank))
            PickItem(f, "cboBranch", "Ridge")
            Ctl(Of Control)(f, "txtAccountNo").Text = "9040001"
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The row text begins with the last name, so StartsWith finds it whatever follows the
            ' name.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.StartsWith(last))
            ' Column 1 holds the salary, formatted with "0", and column 3 holds the bank name,
            ' upper-cased.
            Assert.Equal({"3500", bank}, {CDec(row.SubItems(1).Text).ToString("0"), row.SubItems(3).Text.ToUpper})
        End Using
    End Sub

    <Fact>
    Public Sub UIPayrollSocialSecurityTiers_SavesATierOfAContributionAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("Tier")
        ' An Insert with no parameters. The returned id of the new contribution type is passed to
        ' the screen's constructor.
        Dim contribution As Integer = TestData.Insert("INSERT INTO pay_contribution_type (Contribution_Type_Name, SSF) VALUES ('SSNIT', 1)")
        Dim account As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName) VALUES ('Liability', 'SSNIT Payable')")
        TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, @p1)", account, name & " Fund")
        Using f As New FreightUI.UIPayrollSocialSecurityTiers(contribution)
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            Ctl(Of Control)(f, "txtTierName").Text = name
            Ctl(Of Control)(f, "txtTier").Text = "1"
            Ctl(Of Control)(f, "txtPercent").Text = "13.5"
            ' Account items show type, account name and item name joined by " : ", matching the
            ' two rows inserted above.
            PickItem(f, "cboAccount", "Liability : SSNIT Payable : " & name)
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Assert.Single fails unless the list holds exactly one row, and it returns that row.
            ' The contribution type was created in this test.
            Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)())
            ' Formatting with "0.0" makes a stored 13.50 compare as "13.5". Column 3 holds the
            ' account name.
            Assert.Equal({name, "13.5", "SSNIT Payable"}, {row.Text, CDec(row.SubItems(2).Text).ToString("0.0"), row.SubItems(3).Text})
        End Using
    End Sub

    <Fact>
    Public Sub UIEmployeeAllowances_GivesAPayrollEmployeeAnAllowanceAndListsIt()
        TestDatabase.Use()
        Dim last As String = Unique("OWUSU")
        Dim allowance As String = Unique("Fuel ")
        Dim employee As Integer = TestData.Insert("INSERT INTO employees (employeename, employeeLastname) VALUES ('Yaw', @p0)", last)
        ' The basic salary row is added before the screen is built, which puts the employee on the
        ' payroll before the combo is picked from.
        TestData.Insert("INSERT INTO payrollbasicsalary (employeeid, basicsalary) VALUES (@p0, 2000)", employee)
        TestData.Insert("INSERT INTO payrollallowances (allowancename) VALUES (@p0)", allowance)
        Using f As New FreightUI.UIEmployeeAllowances
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            PickItem(f, "cboEmployee", last & ", YAW")
            PickItem(f, "cboAllowance", allowance)
            Ctl(Of Control)(f, "txtAmount").Text = "150"
            PickItem(f, "cboStatus", "ACTIVE")
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.StartsWith(last))
            ' Column 1 holds the allowance name, upper-cased, and column 2 the amount, formatted
            ' with "0" so 150.00 compares as "150".
            Assert.Equal({allowance.ToUpper, "150"}, {row.SubItems(1).Text.ToUpper, CDec(row.SubItems(2).Text).ToString("0")})
        End Using
    End Sub

    <Fact>
    Public Sub UIAddEmployeeContributions_GivesAPayrollEmployeeADeductionAndListsIt()
        TestDatabase.Use()
        Dim last As String = Unique("ADJEI")
        Dim deduction As String = Unique("Welfare ")
        Dim employee As Integer = TestData.Insert("INSERT INTO employees (employeename, employeeLastname) VALUES ('Esi', @p0)", last)
        ' As above, the employee is given a basic salary before the screen is built.
        TestData.Insert("INSERT INTO payrollbasicsalary (employeeid, basicsalary) VALUES (@p0, 2000)", employee)
        TestData.Insert("INSERT INTO pay_contribution_type (Contribution_Type_Name) VALUES (@p0)", deduction)
        Using f As New FreightUI.UIAddEmployeeContributions
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            PickItem(f, "cboEmployee", last & ", ESI")
            PickItem(f, "cboContribution", deduction)
            Ctl(Of Control)(f, "txtEmployeeAmount").Text = "20"
            Ctl(Of Control)(f, "txtEmployerAmount").Text = "10"
            PickItem(f, "cboVariation", "FIXED")
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.StartsWith(last))
            ' Columns 1 to 3 hold the deduction name, the employee amount and the employer amount.
            ' The amounts are formatted with "0", so 20.00 compares as "20".
            Assert.Equal({deduction.ToUpper, "20", "10"}, {row.SubItems(1).Text.ToUpper, CDec(row.SubItems(2).Text).ToString("0"), CDec(row.SubItems(3).Text).ToString("0")})
        End Using
    End Sub

    <Fact>
    Public Sub AddCompanyVehicle_SavesAVehicleOfAnEmployeeAndListsIt()
        TestDatabase.Use()
        Dim last As String = Unique("ASANTE")
        Dim reg As String = Unique("GR")
        TestData.Insert("INSERT INTO employees (employeename, employeeLastname) VALUES ('Kwame', @p0)", last)
        Using f As New FreightUI.AddCompanyVehicle
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtVehicleReg").Text = reg
            Ctl(Of Control)(f, "txtVehicleMake").Text = "Toyota"
            Ctl(Of Control)(f, "txtChasis").Text = "JT123"
            ' The vehicle type gets typed text rather than a picked item.
            Ctl(Of Control)(f, "cboVehicleType").Text = "Pickup"
            PickItem(f, "cboEmployee", last & ", KWAME")
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The row is found by its exact registration, which is upper-case letters and digits.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = reg)
            ' Column 1 holds the make, and column 4 the employee as first name then last name,
            ' both upper-cased.
            Assert.Equal({"TOYOTA", "KWAME " & last}, {row.SubItems(1).Text.ToUpper, row.SubItems(4).Text.ToUpper})
        End Using
    End Sub

    <Fact>
    Public Sub UIAddvehiclestickers_RecordsAStickerOfAVehicleAndListsIt()
        TestDatabase.Use()
        Dim reg As String = Unique("GT")
        Dim sticker As String = Unique("Roadworthy ")
        TestData.Insert("INSERT INTO log_companyvehicles (VehicleReg) VALUES (@p0)", reg)
        TestData.Insert("INSERT INTO log_stickers (stickername) VALUES (@p0)", sticker)
        Using f As New FreightUI.UIAddvehiclestickers
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            PickItem(f, "cboVehicle", reg)
            PickItem(f, "cboSticker", sticker)
            ' The expiry is set directly on the picker's Value.
            Ctl(Of DateTimePicker)(f, "dtpExpiryDate").Value = #6/30/2027#
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = reg)
            ' The expected text is made with ToShortDateString, so it follows the current
            ' culture's short date pattern, and the list must show the same text.
            Assert.Equal({sticker.ToUpper, #6/30/2027#.ToShortDateString}, {row.SubItems(1).Text.ToUpper, row.SubItems(2).Text})
        End Using
    End Sub

    <Fact>
    Public Sub UIClientRenewalIems_RecordsARenewalOfAClientAndListsIt()
        TestDatabase.Use()
        Dim client As String = Unique("KASAPREKO")
        Dim item As String = Unique("Permit ")
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        ' The renewal item is a row of log_stickers, the same table the sticker test fills.
        TestData.Insert("INSERT INTO log_stickers (stickername) VALUES (@p0)", item)
        Using f As New FreightUI.UIClientRenewalIems
            Quietly(Sub() f.Show())
            Click(f, "btnNew")
            PickItem(f, "cboClient", client)
            PickItem(f, "cboItem", item)
            Ctl(Of DateTimePicker)(f, "dtpExpiryDate").Value = #3/31/2027#
            Quietly(Sub() Click(f, "btnSave"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The client name is upper case, so only the row text is upper-cased.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = client)
            Assert.Equal({item.ToUpper, #3/31/2027#.ToShortDateString}, {row.SubItems(1).Text.ToUpper, row.SubItems(2).Text})
        End Using
    End Sub

    <Fact>
    Public Sub FrmFreight_SavesTheFreightOfAHouseAndListsIt()
        TestDatabase.Use()
        Dim bl As String = Unique("MEDU")
        Dim symbol As String = Unique("U")
        TestData.Currency(symbol)
        ' The returned client id is used for the house row below.
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("NESTLE"))
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, '2026-12-01')", bl)
        ' This row ties the house to both the master and the client, under the master's bill
        ' number with "-1" appended.
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, client, bl & "-1")
        Using f As New FreightUI.frmFreight
            Quietly(Sub() f.Show())
            ' The master's bill of lading is searched and loaded before Add, so the house inserted
            ' under it can then be picked.
            Ctl(Of Control)(f, "txtSearcher").Text = bl
            Quietly(Sub() Click(f, "btnLoadAll"))
            Click(f, "btnAdd")
            PickItem(f, "cboHouse", bl & "-1")
            PickItem(f, "cboCurrency", symbol)
            Ctl(Of Control)(f, "txtFreight").Text = "1800"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The list must hold exactly this one freight row.
            Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)())
            ' The row text is the master's bill of lading. Column 2 holds the freight, formatted
            ' with "0", and column 3 the currency symbol.
            Assert.Equal({bl, "1800", symbol}, {row.Text, CDec(row.SubItems(2).Text).ToString("0"), row.SubItems(3).Text})
        End Using
    End Sub

End Class
