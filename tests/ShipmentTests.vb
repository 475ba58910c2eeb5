' Shipment screens: import bills of lading are entered and found again, ex-warehousing entries, BLs tagged to
' departments, a BL taken through the port tracking stages, estimates and quotations, expense requests, arrival
' notes and waybills, marketing contacts and port calls.
Public Class ShipmentTests

    Private Shared Function Unique(prefix As String) As String
        ' The number is not padded here: Mod binds tighter than &, so 63800000001234 milliseconds
        ' give prefix & "1234".
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' FindString takes the first item whose text starts with text, ignoring case, so a name
        ' that is the start of another matches whichever is listed first.
        c.SelectedIndex = c.FindString(text)
        ' When nothing matches, SelectedIndex is -1 and the message lists every item offered,
        ' joined by bars.
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
    End Sub

    ' A user's click into a control that loads its list when it gets the focus.
    Private Shared Sub Enter(f As Form, name As String)
        ' Calls Control.OnGotFocus through reflection; the call dispatches to any override and
        ' raises GotFocus, but unlike the Raise helpers it does not settle afterwards.
        GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(Of Control)(f, name), {EventArgs.Empty})
    End Sub

    Private Shared Sub Quietly(action As Action)
        Assert.Empty(Answering(action))
    End Sub

    Private Shared Function Rows(f As Form, list As String) As List(Of ListViewItem)
        ' A copied list, so reloading the ListView later does not change rows already taken.
        Return Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem).ToList()
    End Function

    ' Runs a step and presses OK on each message box it shows (the program asks OK/Cancel there).
    Private Shared Sub Confirming(action As Action)
        ' A forms timer ticks only while the UI thread pumps messages, as it does under a shown
        ' message box; each tick presses OK there, with & stripped from mnemonic text.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each b As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   b.Controls.OfType(Of Button).First(Function(x) x.Text.Replace("&", "") = "OK").PerformClick()
                               Next
                           End Sub
        t.Start()
        ' Finally disposes the timer even when the step throws, so it cannot go on answering boxes
        ' of later steps.
        Try
            action()
        Finally
            t.Dispose()
        End Try
    End Sub

    ' A user's pick in a list that acts on the pick itself (SelectionChangeCommitted).
    Private Shared Sub Commit(f As Form, combo As String, text As String)
        PickItem(f, combo, text)
        ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, which WinForms
        ' raises only for a user's change, so it is raised here by reflection after the pick.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(Of ComboBox)(f, combo), {EventArgs.Empty})
    End Sub

    ' A client's house bill of lading on its own master entered today; gives the house id.
    Private Shared Function House(bl As String, client As String) As Integer
        ' The client name is stored as given, so callers pass Unique names to keep each test's
        ' houses apart.
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        ' BillOfLading and JobNumber both take bl, the container number is CN & bl, and ETA is
        ' today, which puts the house inside any period ending today.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, ContainerNumber) VALUES (@p0, CURDATE(), @p0, @p1)", bl, "CN" & bl)
        Return TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, clientId, bl)
    End Function

    ' The lookups a full load entry picks from; gives the names used.
    Private Shared Function Lookups() As Dictionary(Of String, String)
        ' Every name but TEMA is Unique, so the picks by start of name find this run's rows.
        Dim n As New Dictionary(Of String, String) From {{"line", Unique("MAERSK ")}, {"vessel", Unique("MSC ANNA ")}, {"port", Unique("ANTWERP ")},
            {"agent", Unique("BOLLORE ")}, {"ctype", Unique("40HC ")}, {"client", Unique("MELCOM ")}, {"client2", Unique("JUMIA ")}}
        Dim line As Integer = TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", n("line"))
        ' The vessel row is stored under the shipping line just added.
        TestData.Insert("INSERT INTO vessels (vesselname, shippinglineid) VALUES (@p0, @p1)", n("vessel"), line)
        TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", n("port"))
        ' TEMA is added only when missing, so repeated runs keep a single such port.
        TestData.Insert("INSERT INTO ports (portname) SELECT 'TEMA' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ports WHERE portname = 'TEMA')")
        TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", n("agent"))
        TestData.Insert("INSERT INTO containertypes (containertypename) VALUES (@p0)", n("ctype"))
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", n("client"))
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", n("client2"))
        Return n
    End Function

    ' Enters one import BL on the full load screen, as a user fills it and confirms the save.
    Private Shared Sub EnterBL(f As Form, n As Dictionary(Of String, String), bl As String, container As String, client As String)
        ' The first btnAdd opens a new entry; the second, once the fields are filled, saves it.
        Quietly(Sub() Click(f, "btnAdd"))
        Ctl(Of Control)(f, "txtBillLading").Text = bl
        Ctl(Of Control)(f, "txtContainerNo").Text = container
        PickItem(f, "cboShippingLine", n("line"))
        PickItem(f, "cboVessel", n("vessel"))
        PickItem(f, "cboPortOfLoading", n("port"))
        ' The discharge list is loaded on focus, so it must be entered before TEMA can be picked
        ' from it.
        Enter(f, "cboPortOfDischarge")
        PickItem(f, "cboPortOfDischarge", "TEMA")
        PickItem(f, "cboLoadingForwarder", n("agent"))
        PickItem(f, "cboDestForwarder", n("agent"))
        PickItem(f, "cboContainerType", n("ctype"))
        PickItem(f, "cboConsignee", client)
        PickItem(f, "cboNotify", client)
        Ctl(Of Control)(f, "txtGrossWeight").Text = "2500"
        Ctl(Of Control)(f, "txtDescription").Text = "Frozen fish"
        ' With yes:=True the save question is answered; exactly one message, the BL confirmation,
        ' may appear.
        Dim shown As List(Of String) = Answering(Sub() Click(f, "btnAdd"), yes:=True)
        Assert.StartsWith("BL Confirmation: This will save", Assert.Single(shown))
    End Sub

    <Fact>
    Public Sub FullLoad_EntersTwoImportBLsAndFindsThemByBLContainerAndJobNumber()
        TestDatabase.Use()
        Dim n As Dictionary(Of String, String) = Lookups()
        ' bl2 extends bl1, so a search for bl1 that matches by its start finds both.
        Dim bl1 As String = Unique("MSKU"), bl2 As String = bl1 & "B"
        Using f As New FreightUI.FullLoad
            Quietly(Sub() f.Show())
            Settling()
            EnterBL(f, n, bl1, "CNT" & bl1, n("client"))
            Assert.Equal(bl1, Assert.Single(Rows(f, "lvResults")).Text)
            ' The house list's second column holds the client name before a bracketed part; case
            ' is ignored.
            Assert.Equal(n("client").ToUpper, Assert.Single(Rows(f, "lvHouse")).SubItems(1).Text.Split("["c)(0).Trim.ToUpper)
            ' The job number given to the first BL, kept for the search by job below.
            Dim job As String = Ctl(Of Label)(f, "lblJobNumber").Text
            ' The form is used again after btnExit, so its controls must still answer.
            Quietly(Sub() Click(f, "btnExit"))
            EnterBL(f, n, bl2, "CNT" & bl2, n("client2"))
            Quietly(Sub() Click(f, "btnExit"))

            Ctl(Of Control)(f, "txtSearch").Text = bl1
            Quietly(Sub() Click(f, "btnSearch1"))
            ' Both BLs come back, bl1 first and then bl2.
            Assert.Equal({bl1, bl2}, Rows(f, "lvResults").Select(Function(r) r.Text))
            Ctl(Of Control)(f, "txtSearch").Text = ""
            ' With the BL box cleared, the container number alone must find bl2.
            Ctl(Of Control)(f, "txtSearchContainerNo").Text = "CNT" & bl2
            Quietly(Sub() Click(f, "btnSearch1"))
            Assert.Equal(bl2, Assert.Single(Rows(f, "lvResults")).Text)
            ' The container box still holds bl2's number, yet bl1's job number must give bl1
            ' alone, so the job number decides when both boxes are filled.
            Ctl(Of Control)(f, "txtJobNo").Text = job
            Quietly(Sub() Click(f, "btnSearch1"))
            Assert.Equal(bl1, Assert.Single(Rows(f, "lvResults")).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExWarehousingEntry_SavesAnEntryAndListsIt()
        TestDatabase.Use()
        Dim client As String = Unique("KASAPREKO ")
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Dim declaration As String = Unique("DEC")
        Using f As New FreightUI.ExWarehousingEntry
            Quietly(Sub() f.Show())
            ' The declaration number goes into the bill of lading box.
            Ctl(Of Control)(f, "txtBillLading").Text = declaration
            PickItem(f, "cboConsignee", client)
            Ctl(Of Control)(f, "txtDescription").Text = "Bottled water"
            Ctl(Of Control)(f, "txtWeight").Text = "800"
            Ctl(Of NumericUpDown)(f, "nudNoOfPkgs").Value = 40
            Quietly(Sub() Click(f, "btnSave"))
            ' A successful save hides the form.
            Assert.False(f.Visible)
        End Using
        ' A fresh form, so the listing comes from the stored rows and not from the saving form's
        ' state.
        Using f As New FreightUI.ExWarehousingEntry
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnSearch"))
            ' Single throws unless the client's entry is listed exactly once.
            Dim row As ListViewItem = Rows(f, "lvNewBL").Single(Function(r) r.SubItems(2).Text = client)
            ' The row's text is the declaration and its second column the job type EX-WAREHOUSING.
            Assert.Equal({declaration, "EX-WAREHOUSING"}, {row.Text, row.SubItems(1).Text})
        End Using
    End Sub

    <Fact>
    Public Sub UIDepartmentBLs_TagsNewBLsToADepartment()
        TestDatabase.Use()
        Dim bl As String = Unique("TAG")
        ' Two houses whose BLs both start with bl, so the pending list can be filtered by that
        ' start.
        House(bl & "A", Unique("NESTLE "))
        House(bl & "B", Unique("UNILEVER "))
        Dim dept As String = Unique("CLEARING ")
        TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", dept)
        Using f As New FreightUI.UIDepartmentBLs
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnPendingNewBLs"))
            Dim mine As List(Of ListViewItem) = Rows(f, "lvEmployees").Where(Function(r) r.SubItems(1).Text.StartsWith(bl)).ToList()
            ' Exactly the two houses of this test are pending.
            Assert.Equal(2, mine.Count)
            ' Both rows are ticked before the department is committed.
            mine.ForEach(Sub(r) r.Checked = True)
            Commit(f, "cboDept", dept)
            ' Button1 asks OK/Cancel, and Confirming presses OK.
            Confirming(Sub() Click(f, "Button1"))
            ' The fifth column must show the department on both rows.
            Assert.Equal({dept, dept}, Rows(f, "lvEmployees").Where(Function(r) r.SubItems(1).Text.StartsWith(bl)).Select(Function(r) r.SubItems(4).Text))
            ' Reloaded, the pending list must hold neither house, as both are now tagged.
            Quietly(Sub() Click(f, "btnPendingNewBLs"))
            Assert.DoesNotContain(Rows(f, "lvEmployees"), Function(r) r.SubItems(1).Text.StartsWith(bl))
        End Using
    End Sub

    <Fact>
    Public Sub UIResourceCenter_ListsExpectedBLsAndBLsDueInThePeriod()
        TestDatabase.Use()
        Dim bl As String = Unique("INFO")
        House(bl, Unique("PZ CUSSONS "))
        Using f As New FreightUI.UIResourceCenter
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnExpected"))
            ' Column 2 of the list holds the house BL.
            Assert.Contains(bl, Rows(f, "lvBLList").Select(Function(r) r.SubItems(2).Text))
            ' House sets ETA to today, so a period from today to today covers it.
            Ctl(Of DateTimePicker)(f, "dtpFrom").Value = Today
            Ctl(Of DateTimePicker)(f, "dtpTo").Value = Today
            Quietly(Sub() Click(f, "btnRefresh"))
            Assert.Equal(bl, Rows(f, "lvBLList").Single(Function(r) r.SubItems(2).Text = bl).Text)
        End Using
    End Sub

    ' A consignee picked lists its BLs due in the period, not its older ones.
    <Fact>
    Public Sub UIResourceCenter_ListsAConsigneesBLsDueInThePeriod()
        TestDatabase.Use()
        Dim bl As String = Unique("CNS"), client As String = Unique("NESTLE ")
        ' A second master whose ETA is 40 days back, outside today's period.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, CURDATE() - INTERVAL 40 DAY)", "OLD" & bl)
        ' INSERT … SELECT copies the client id of the new house, which House makes first as the
        ' argument, so both houses belong to the same consignee.
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) SELECT @p0, clientid, @p1 FROM norrarix WHERE norrarixid = @p2", master, "OLD" & bl, House(bl, client))
        Using f As New FreightUI.UIResourceCenter
            Quietly(Sub() f.Show())
            Ctl(Of DateTimePicker)(f, "dtpFrom").Value = Today
            Ctl(Of DateTimePicker)(f, "dtpTo").Value = Today
            Quietly(Sub() Click(f, "btnRefresh"))
            Quietly(Sub() Commit(f, "cboConsignee", client))
            ' Only the current BL is listed, not OLD & bl.
            Assert.Equal({bl}, Rows(f, "lvBLList").Select(Function(r) r.SubItems(2).Text))
        End Using
    End Sub

    ' Adds a charge line on an estimate screen: pick the charge, type the amount, save the line.
    Private Shared Sub AddLine(f As Form, charge As String, amount As String)
        ' The first btnAdd starts a line and the second saves it; the charge is committed so its
        ' handler runs as on a user's pick.
        Quietly(Sub() Click(f, "btnAdd"))
        Commit(f, "cboChargeDescription", charge)
        Ctl(Of Control)(f, "txtAmount").Text = amount
        Quietly(Sub() Click(f, "btnAdd"))
    End Sub

    <Fact>
    Public Sub UINewEstimate_MakesAnEstimateWithTwoLinesAndListsIt()
        TestDatabase.Use()
        Dim bl As String = Unique("EST")
        Dim client As String = Unique("GUINNESS ")
        House(bl, client)
        Dim handling As String = Unique("HANDLING "), delivery As String = Unique("DELIVERY ")
        TestData.Insert("INSERT INTO charges (chargename, Billable) VALUES (@p0, 1), (@p1, 1)", handling, delivery)
        Using f As New FreightUI.UINewEstimate
            Quietly(Sub() f.Show())
            ' The master BL is typed and confirmed with btnOK before its house is committed in
            ' cboHseBL.
            Ctl(Of Control)(f, "txtMasterBillofLading").Text = bl
            Quietly(Sub() Click(f, "btnOK"))
            Commit(f, "cboHseBL", bl)
            AddLine(f, handling, "300")
            AddLine(f, delivery, "450")
            ' Worked: 300 + 450 gives the text 750 exactly, with no decimals shown.
            Assert.Equal("750", Ctl(Of Control)(f, "txtTotalInvoiceAmount").Text)
            ' A finished estimate hides the form.
            Quietly(Sub() Click(f, "btnFinalOK"))
            Assert.False(f.Visible)
        End Using
        Using f As New FreightUI.UIEstimateList
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnRefresh"))
            ' Column 4 holds the BL; Single throws unless the estimate is listed once.
            Dim row As ListViewItem = Rows(f, "lvInvoiceList").Single(Function(r) r.SubItems(4).Text = bl)
            ' Column 3 holds the client, compared upper-cased, and column 5 the amount.
            Assert.Equal({client.ToUpper, 750D}, {row.SubItems(3).Text.ToUpper, CDec(row.SubItems(5).Text)})
        End Using
    End Sub

    ' A tax-inclusive line edited with the same gross keeps the gross as the total (net plus its 16% tax).
    <Fact>
    Public Sub UINewEstimate_EditsATaxInclusiveLineAndTheTotalStaysTheTypedGross()
        TestDatabase.Use()
        Dim bl As String = Unique("INC")
        House(bl, Unique("KASAPREKO "))
        Dim vat As String = Unique("VAT ")
        ' Charges without tax use tax table 1, so the VAT table must be another one.
        TestData.Insert("INSERT IGNORE INTO taxtables (TaxTableID, TaxTableName) VALUES (1, 'NO TAX')")
        Dim table As Integer = TestData.Insert("INSERT INTO taxtables (TaxTableName) VALUES (@p0)", vat)
        ' A single 16% entry in the new table.
        TestData.Insert("INSERT INTO taxTableEntrys (taxName, taxValue, taxTableID) VALUES (@p0, 0.16, @p1)", vat, table)
        Dim handling As String = Unique("HANDLING ")
        TestData.Insert("INSERT INTO charges (chargename, Billable, taxable, TaxtableID) VALUES (@p0, 1, 1, @p1)", handling, table)
        Using f As New FreightUI.UINewEstimate
            Quietly(Sub() f.Show())
            Ctl(Of Control)(f, "txtMasterBillofLading").Text = bl
            Quietly(Sub() Click(f, "btnOK"))
            Commit(f, "cboHseBL", bl)
            ' With this box ticked, typed amounts are gross, tax included.
            Ctl(Of CheckBox)(f, "chkbxIncl").Checked = True
            AddLine(f, handling, "116")
            ' Worked: 116 gross is 100 net plus 16 tax at 16%, and the total shows 116.
            Assert.Equal(116D, CDec(Ctl(Of Control)(f, "txtTotalInvoiceAmount").Text))
            Dim lv As ListView = Ctl(Of ListView)(f, "lvResults")
            ' Selecting the line and raising OnClick loads it for editing; the same amount is then
            ' typed again.
            lv.Items(0).Selected = True
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            Quietly(Sub() Click(f, "btnAdd"))
            Ctl(Of Control)(f, "txtAmount").Text = "116"
            Quietly(Sub() Click(f, "btnAdd"))
            ' Still 116: the total is neither doubled to 232 nor taxed again to 134.56.
            Assert.Equal(116D, CDec(Ctl(Of Control)(f, "txtTotalInvoiceAmount").Text))
        End Using
    End Sub

    ' Estimate list: the Delete key (answered Yes) removes the estimate highlighted now. After a refresh, or a click that
    ' leaves no row selected, it removes none; a row found through the search box is the one it removes.
    <Fact>
    Public Sub UIEstimateList_DeleteRemovesOnlyTheHighlightedEstimate()
        TestDatabase.Use()
        Dim kept As String = Unique("KEPT "), found As String = Unique("FOUND ")
        For Each client In {kept, found}
            ' Each estimate of 100 gets its own new client.
            TestData.Insert("INSERT INTO estimates (clientid, estimateamount) VALUES (@p0, 100)", TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client))
        Next
        Using f As New FreightUI.UIEstimateList
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnRefresh"))
            Dim lv As ListView = Ctl(Of ListView)(f, "lvInvoiceList")
            ' Raises an On method found by name alone, then settles.
            Dim raise = Sub(c As Control, onEvent As String, args As EventArgs)
                            c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {args})
                            Settling()
                        End Sub
            ' The Unique names here are upper case and digits, so the upper-cased column matches
            ' the plain name; Single throws if the client is not listed exactly once.
            Dim row = Function(client As String) Rows(f, "lvInvoiceList").Single(Function(r) r.SubItems(3).Text.ToUpper = client)
            ' A Delete key release on the list, answered Yes; the messages are not checked, only
            ' the rows left at the end.
            Dim delete = Sub() Answering(Sub() lv.GetType().GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {New KeyEventArgs(Keys.Delete)}), yes:=True)
            row(kept).Selected = True
            raise(lv, "OnClick", EventArgs.Empty)
            ' The refresh drops the highlight, so the Delete that follows must remove nothing.
            Quietly(Sub() Click(f, "btnRefresh"))
            delete()
            row(kept).Selected = True
            raise(lv, "OnClick", EventArgs.Empty)
            ' Unselecting and clicking again leaves no row highlighted for the next Delete.
            row(kept).Selected = False
            raise(lv, "OnClick", EventArgs.Empty)
            delete()
            Dim search As TextBox = Ctl(Of TextBox)(f, "TextBox1")
            search.Text = found
            ' A key release in the search box filters the list to the found client, whose row the
            ' next Delete removes.
            raise(search, "OnKeyUp", New KeyEventArgs(Keys.D))
            delete()
            Quietly(Sub() Click(f, "btnRefresh"))
            ' Of the two clients only kept must remain.
            Assert.Equal({kept}, Rows(f, "lvInvoiceList").Select(Function(r) r.SubItems(3).Text.ToUpper).Where(Function(c) c = kept OrElse c = found))
        End Using
    End Sub

    <Fact>
    Public Sub UIAddEstimateCurrencyOnly_MakesAQuotationWithTwoLinesAndListsIt()
        TestDatabase.Use()
        Dim bl As String = Unique("QUO")
        Dim client As String = Unique("OLAM ")
        House(bl, client)
        Dim symbol As String = Unique("U")
        TestData.Currency(symbol)
        Dim storage As String = Unique("STORAGE "), trucking As String = Unique("TRUCKING ")
        ' Storage carries a rate of 40 and trucking a rate of 900.
        TestData.Insert("INSERT INTO charges (chargename, Billable, rate) VALUES (@p0, 1, 40), (@p1, 1, 900)", storage, trucking)
        Using f As New FreightUI.UIAddEstimateCurrencyOnly
            Quietly(Sub() f.Show())
            Ctl(Of Control)(f, "txtMasterBillofLading").Text = bl
            Quietly(Sub() Click(f, "btnOK"))
            Commit(f, "cboHseBL", bl)
            ' The currency is committed so its handler runs as on a user's pick.
            Commit(f, "cboCurrency", symbol)
            Quietly(Sub() Click(f, "btnAdd"))
            Commit(f, "cboChargeDescription", storage)
            ' Only a quantity is typed for storage; its amount comes from the charge's rate.
            Ctl(Of Control)(f, "txtQty").Text = "5"
            Quietly(Sub() Click(f, "btnAdd"))
            AddLine(f, trucking, "900")
            ' Worked: 5 × 40 = 200 for storage plus 900 for trucking gives 1100.
            Assert.Equal(1100D, CDec(Ctl(Of Control)(f, "txtTotalEstimateAmount").Text))
            Quietly(Sub() Click(f, "btnFinalOK"))
            Assert.False(f.Visible)
        End Using
        Using f As New FreightUI.UIEstimateList
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnRefresh"))
            Dim row As ListViewItem = Rows(f, "lvInvoiceList").Single(Function(r) r.SubItems(4).Text = bl)
            ' The first column shows the currency symbol; the amount is formatted without decimals
            ' for the comparison.
            Assert.Equal({symbol, client.ToUpper, "1100"}, {row.Text, row.SubItems(3).Text.ToUpper, CDec(row.SubItems(5).Text).ToString("0")})
        End Using
    End Sub

    <Fact>
    Public Sub UIPettyCashRequest_RequestsAnExpenseAndListsItPending()
        TestDatabase.Use()
        ' the default currency, as the Currency screen keeps it, under a symbol no other test uses
        Dim symbol As String = Unique("C")
        Dim cur As Integer = TestData.Currency(symbol)
        ' Two statements: the currency table is emptied and refilled with this one row, which
        ' leaves it the only currency.
        TestData.Insert("DELETE FROM currency; INSERT INTO currency (currencyid, currencyname) VALUES (@p0, @p1)", cur, symbol)
        Dim account As Integer = TestData.Insert("INSERT INTO accounts (accountName, accountType) VALUES ('Port Expenses', 'Expense')")
        Dim charge As String = Unique("GATE FEE ")
        TestData.Insert("INSERT INTO charges (chargename, chargetype, accountID, freightcurrencyid) VALUES (@p0, 'e', @p1, @p2)", charge, account, cur)
        Dim runner As String = Unique("Yaw ")
        TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'Boateng')", runner)
        Using f As New FreightUI.UIPettyCashRequest
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnAdd"))
            PickItem(f, "cboExpDescription", charge)
            ' Recipients are listed as last name, a comma, then first name.
            PickItem(f, "cboRecipient", "BOATENG, " & runner)
            Ctl(Of Control)(f, "txtAmount").Text = "250"
            Quietly(Sub() Click(f, "btnAdd"))
            Dim row As ListViewItem = Rows(f, "lvAccountsCur").Single(Function(r) r.Text.StartsWith(charge))
            ' The If turns the check that column 2 names the runner into 1 or 0, so amount and
            ' recipient are compared in one array.
            Assert.Equal({250D, 1D}, {CDec(row.SubItems(1).Text), If(row.SubItems(2).Text.ToUpper.Contains(runner.ToUpper), 1D, 0D)})
            ' Column 7 is the request's status.
            Assert.Equal("Pending", row.SubItems(7).Text)
        End Using
    End Sub

    ' Shows a tracking stage's page, ticks the house's row (with the page's List Checkboxes) and picks an item of the
    ' list's right-click menu, answering Yes to its question.
    Private Shared Sub Move(f As Form, page As String, list As String, toggle As String, item As String, houseId As Integer)
        Show(f, page)
        ' The page's checkbox toggle is ticked before the house's row is.
        Ctl(Of CheckBox)(f, toggle).Checked = True
        Dim lv As ListView = Ctl(Of ListView)(f, list)
        ' Single throws unless the house is on the list exactly once, so each move also checks
        ' that the house reached this stage.
        lv.Items.Cast(Of BrightIdeasSoftware.OLVListItem).Single(Function(r) CType(r.RowObject, LansaVex.package).norrarix.norrarixid = houseId).Checked = True
        ' The menu item is a form component, not a control, so it is found through Part;
        ' OnItemClicked on its Owner raises ItemClicked for it as a click would, and the question
        ' asked is answered Yes.
        Dim menuItem As ToolStripItem = Part(Of ToolStripItem)(f, item)
        Answering(Sub() GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(menuItem.Owner, {New ToolStripItemClickedEventArgs(menuItem)}), yes:=True)
        Settling()
    End Sub

    Private Shared Sub Show(f As Form, page As String, Optional navigator As String = "krNavShipment")
        ' Most pages sit on krNavShipment; a form with another navigator names it.
        Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, navigator).SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, page)
        Settling()
    End Sub

    ' Clicks the house's row on a stage list, as a user picks the house to update.
    Private Shared Sub Pick(f As Form, list As String, houseId As Integer)
        Dim lv As ListView = Ctl(Of ListView)(f, list)
        ' Single throws unless the house is on the list exactly once.
        Dim row As ListViewItem = lv.Items.Cast(Of BrightIdeasSoftware.OLVListItem).Single(Function(r) CType(r.RowObject, LansaVex.package).norrarix.norrarixid = houseId)
        row.Selected = True
        ' OnClick is raised after the selection so the list's click handler reads the selected
        ' house.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
        Settling()
    End Sub

    <Fact>
    Public Sub UIShipmentMonitoring_TakesAHouseThroughEachStageWithTheListMenus()
        TestDatabase.Use()
        Dim bl As String = Unique("PORT")
        Dim houseId As Integer = House(bl, Unique("ACCRA BREWERY "))
        Using f As New FreightUI.UIShipmentMonitoring
            Quietly(Sub() f.Show())
            ' Search BL: a new house is shown on the PENDING (IDF) list, and its page selected.
            Ctl(Of Control)(f, "txtBL").Text = bl
            Assert.Equal("krPageNewShipment", Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment").SelectedPage.Name)
            Ctl(Of Control)(f, "txtBL").Text = ""
            ' Each Move ticks the house on one stage's list and sends it on by a menu item; the
            ' next Move must find it on the following stage's list.
            Move(f, "krPageNewShipment", "lvPending", "chkbxIDFCheckboxes", "cAssessment", houseId)
            Move(f, "krpageCCVR", "lvCCVRPending", "chkbxCCVRListViewBoxes", "DeclarationToolStripMenuItem", houseId)
            Move(f, "krPageBOE", "lvBOEStatus", "chkbxBOECheckboxes", "ToolStripMenuItem2", houseId)
            Move(f, "krPageCompliance", "lvCompliancePending", "chkbxComplianceCheckboxes", "ToolStripMenuItem16", houseId)
            ' The shipping line update checks that compliance requested the delivery order.
            TestData.Insert("INSERT INTO trackingcompliance (norrarixid, DeliveryOrderRequested) VALUES (@p0, 1)", houseId)
            Show(f, "krPageShippingLine")
            Pick(f, "lvShippingLine", houseId)
            Ctl(Of CheckBox)(f, "chkbxDORelease").Checked = True
            Quietly(Sub() Click(f, "btnAddShipLineRelase"))
            ' Ticking D.O. release and adding must set the shipping line status shown.
            Assert.Equal("D.O. RELEASE", Ctl(Of Control)(f, "cboShipingLineStatus").Text)
            Move(f, "krPageShippingLine", "lvShippingLine", "chkbxShippinglineCheckboxes", "cmnuShipExam", houseId)
            Show(f, "krPageExamination")
            Pick(f, "lvExaminationPending", houseId)
            ' The examination status is typed as text.
            Ctl(Of Control)(f, "cboExamStatus").Text = "EXAMINED"
            Quietly(Sub() Click(f, "btnRelAdd"))
            ' One release record is listed after the add.
            Assert.Equal(1, Ctl(Of ListView)(f, "lvRel").Items.Count)
            Move(f, "krPageExamination", "lvExaminationPending", "chkbxExaminationCheckboxes", "ToolStripMenuItem23", houseId)
            ' The delivery record already holds demurrage amounts: an update that leaves their boxes alone keeps them.
            TestData.Insert("INSERT INTO trackingrelease (norrarixid, DemurrageAmount, DemurragePaidByCompany, DemurragePaidByConsignee) VALUES (@p0, 500, 200, 300)", houseId)
            Show(f, "krPageDelivery")
            Pick(f, "lvDeliveryPending", houseId)
            ' The update leaves the demurrage boxes untouched.
            Quietly(Sub() Click(f, "btnReleaseAdd"))
            Assert.Equal(1, Ctl(Of ListView)(f, "lvRelease1").Items.Count)
            Dim rel As LansaVex.trackingrelease = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvRelease1").Objects.Cast(Of LansaVex.trackingrelease).Single()
            ' Worked: 500 demurrage, split as 200 by the company and 300 by the consignee, reads
            ' back unchanged after the update.
            Assert.Equal({500D, 200D, 300D}, {rel.DelDemurrageAmount, rel.DelDemurragePaidByCompany, rel.DelDemurragePaidByConsignee})
            Move(f, "krPageDelivery", "lvDeliveryPending", "chkbxDeliveryCheckboxes", "ToolStripMenuItem26", houseId)
            ' The last menu move takes the house off the delivery pending list.
            Assert.DoesNotContain(Ctl(Of ListView)(f, "lvDeliveryPending").Items.Cast(Of BrightIdeasSoftware.OLVListItem), Function(r) CType(r.RowObject, LansaVex.package).norrarix.norrarixid = houseId)
        End Using
    End Sub

    ' A form's component that is no control (a menu item, a data set).
    Private Shared Function Part(Of T)(f As Form, name As String) As T
        ' Looks up a non-public instance property of that name on the form's own type; a missing
        ' name gives Nothing and GetValue throws, and a wrong T fails the CType.
        Return CType(f.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), T)
    End Function

    ' Runs a step with a session value of the program (ModMain) set as a user's login sets it.
    Private Shared Sub AsUser(field As String, value As Object, action As Action)
        ' ModMain is reached through the program's assembly, found from any of its types.
        Dim fi As Reflection.FieldInfo = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetField(field)
        Dim old As Object = fi.GetValue(Nothing)
        fi.SetValue(Nothing, value)
        ' The old value is put back in Finally, so a failing step still leaves the session as it
        ' was.
        Try
            action()
        Finally
            fi.SetValue(Nothing, old)
        End Try
    End Sub

    Private Shared Function Table(f As Form, dataSet As String, name As String) As DataTable
        ' Tables gives Nothing for a name the data set does not hold.
        Return Part(Of DataSet)(f, dataSet).Tables(name)
    End Function

    <Fact>
    Public Sub UIShipmentConsoMonitoring_ShowsTheDateTheDocumentsCameIn()
        TestDatabase.Use()
        Dim bl As String = Unique("FH")
        Dim houseId As Integer = House(bl, Unique("TOYOTA GH "))
        ' House stores no job type, so the master found by its BL is given FREE HAND SHIPMENT
        ' here.
        TestData.Insert("UPDATE oceanmasters SET JobType = 'FREE HAND SHIPMENT' WHERE BillOfLading = @p0", bl)
        Using f As New FreightUI.UIShipmentConsoMonitoring
            Quietly(Sub() f.Show())
            Show(f, "krPagePickup")
            Show(f, "krPageFreehand")
            Dim row As ListViewItem = Rows(f, "lvFreeHandPending").Single(Function(r) CType(CType(r, BrightIdeasSoftware.OLVListItem).RowObject, LansaVex.package).norrarix.norrarixid = houseId)
            ' Column 1 must show today's date as day/month/year without leading zeros.
            Assert.Equal(Today.ToString("d/M/yyyy"), row.SubItems(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub UITrackingContainers_ReportsTheHousesAtTheShippingLineStage()
        TestDatabase.Use()
        Dim bl As String = Unique("JP")
        ' The model moves the house straight to the shipping line stage with code do, and
        ' MoveHouse must report success.
        Assert.True(New LansaVex.norrarix(House(bl, Unique("NESTLE GH "))).MoveHouse("do", "", 0, Date.MinValue))
        ' The screen runs with the Operations flag on, put back afterwards by AsUser.
        AsUser("Operations", True, Sub()
                                       Using f As New FreightUI.UITrackingContainers
                                           Quietly(Sub() f.Show())
                                           Show(f, "krPageShipLine", "KryptonNavigator1")
                                           Quietly(Sub() Click(f, "btnExam"))
                                           ' The report's data table, not the screen, is searched
                                           ' for the BL.
                                           Assert.Contains(bl, Table(f, "dsFreight", "dtBLJobSummaryShippingLineRelease").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("housebilloflading"))))
                                       End Using
                                   End Sub)
    End Sub

    <Fact>
    Public Sub UIArrivalNotice_PrintsTheNoticeOfAHouse()
        TestDatabase.Use()
        Dim bl As String = Unique("AN")
        Dim client As String = Unique("UNIBANK ")
        House(bl, client)
        Using f As New FreightUI.UIArrivalNotice
            Quietly(Sub() f.Show())
            Ctl(Of Control)(f, "txtMasterBillofLading").Text = bl
            ' The master BL is confirmed before its house is picked.
            Quietly(Sub() Click(f, "btnOK"))
            PickItem(f, "cboHseBL", bl)
            Quietly(Sub() Click(f, "btnNote"))
            ' The preview fills dtDeliveryNote with exactly one row, for the picked house and its
            ' client.
            Dim row As DataRow = Assert.Single(Table(f, "DsSolutionReport", "dtDeliveryNote").Rows.Cast(Of DataRow))
            Assert.Equal({bl, client}, {CStr(row("housebilloflading")), CStr(row("clientname"))})
            ' A second preview still sends the picked house's B/L, not the combo's display text.
            Quietly(Sub() Click(f, "btnNote"))
            ' Still one row, holding the house BL.
            Assert.Equal(bl, CStr(Assert.Single(Table(f, "DsSolutionReport", "dtDeliveryNote").Rows.Cast(Of DataRow))("housebilloflading")))
        End Using
    End Sub

    <Fact>
    Public Sub UIWaybill_GeneratesAWaybillForABLAndPrintsIt()
        TestDatabase.Use()
        Dim bl As String = Unique("WB")
        Dim houseId As Integer = House(bl, Unique("VOLTA STAR "))
        Using f As New FreightUI.UIWaybill
            Quietly(Sub() f.Show())
            Ctl(Of Control)(f, "txtBillofLading").Text = bl
            Quietly(Sub() Click(f, "btnRefresh"))
            Commit(f, "cboConsignee", bl)
            ' Driver, car number and ports are typed as text, not picked.
            Ctl(Of Control)(f, "cboDriver").Text = "KOFI MENSAH"
            Ctl(Of Control)(f, "CboCarNumber").Text = "GT 1234-20"
            Ctl(Of Control)(f, "cboPortOfLoading").Text = "TEMA"
            Ctl(Of Control)(f, "cboPortOfDischarge").Text = "KUMASI"
            Quietly(Sub() Click(f, "btnGenerateWaybill"))
            ' Column 4 of the single waybill row holds the driver.
            Assert.Equal("KOFI MENSAH", Assert.Single(Rows(f, "lvResults")).SubItems(4).Text)
        End Using
        ' The report form is built from the house id and must carry the car number typed on the
        ' waybill.
        Using r As New FreightUI.UIWaybillRpt(houseId)
            Quietly(Sub() r.Show())
            Assert.Equal("GT 1234-20", CStr(Assert.Single(Table(r, "dsReports", "dtWayBill").Rows.Cast(Of DataRow))("vehiclereg")))
        End Using
    End Sub

    <Fact>
    Public Sub UIMarketing_RecordsAContactWithAClient()
        TestDatabase.Use()
        Dim client As String = Unique("GOIL ")
        Dim contact As String = Unique("AMA ")
        TestData.Insert("INSERT INTO clientcontactpersons (clientid, contactname) VALUES (@p0, @p1)", TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client), contact)
        Using f As New FreightUI.UIMarketing
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnAdd"))
            PickItem(f, "cboClient", client)
            PickItem(f, "cboContactPerson", contact)
            ' No status is picked, yet the saved campaign is expected as NEW LEAD.
            PickItem(f, "cboContactMode", "PHONE CALL")
            Ctl(Of Control)(f, "txtProgressStatus").Text = "Wants rates for 3 containers"
            Quietly(Sub() Click(f, "btnAdd"))
            ' Single throws unless the client has exactly one campaign listed.
            Dim campaign As LansaVex.marketingcampaign = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvCampaigns").Objects.Cast(Of LansaVex.marketingcampaign).Single(Function(c) c.client.name = client)
            Assert.Equal({contact, "NEW LEAD"}, {campaign.ContactPerson.contactname, campaign.CampaignStatus})
        End Using
    End Sub

    <Fact>
    Public Sub UIMarketingReport_ReportsTheCampaignsAtAStatusInThePeriod()
        TestDatabase.Use()
        Dim client As String = Unique("KASAPREKO ")
        ' The campaign is stored under whatever user ModMain holds at this point, which the report
        ' is expected to include.
        Dim user As Object = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetField("myuserid").GetValue(Nothing)
        TestData.Insert("INSERT INTO marketingcampaigns (CampaignStatus, clientid, ContactDate, ContactMode, NextContactDate, userid, LastFollowupDate) " &
                        "VALUES ('HOT', @p0, CURDATE(), 'EMAIL', CURDATE(), @p1, CURDATE())", TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client), user)
        Using f As New FreightUI.UIMarketingReport
            Quietly(Sub() f.Show())
            ' Committing HOT runs the status filter as a user's pick would.
            Commit(f, "cboSearchByStatus", "HOT")
            Assert.Contains(client, Table(f, "dsReports", "dtMarketingCampaign").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("clientname"))))
        End Using
    End Sub

    <Fact>
    Public Sub UIPortCalls_AddsAPortCallForABL()
        TestDatabase.Use()
        Dim bl As String = Unique("PC")
        House(bl, Unique("GHACEM "))
        Using f As New FreightUI.UIPortCalls
            Quietly(Sub() f.Show())
            ' A found BL corrected to one that matches no house: Add saves no call for the house first typed.
            Ctl(Of Control)(f, "txtBLNo").Text = bl
            ' The box is retyped to a BL that matches no house before Add.
            Ctl(Of Control)(f, "txtBLNo").Text = bl & "X"
            Ctl(Of Control)(f, "txtCallNumber").Text = "CALL-" & bl
            Quietly(Sub() Click(f, "btnAdd"))
            ' No call may be saved for the house first found.
            Assert.DoesNotContain("CALL-" & bl, Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvStevedore").Objects.Cast(Of LansaVex.portcall).Select(Function(c) c.PortCallNumber))
            Ctl(Of Control)(f, "txtBLNo").Text = bl
            ' With the matching BL typed again, Add must save the call.
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Contains("CALL-" & bl, Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvStevedore").Objects.Cast(Of LansaVex.portcall).Select(Function(c) c.PortCallNumber))
        End Using
    End Sub

    <Fact>
    Public Sub UIClientEmailAudit_SavesAnAuditListedWithItsHistory()
        TestDatabase.Use()
        Dim client As String = Unique("COCOBOD ")
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Using f As New FreightUI.UIClientEmailAudit
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnAdd"))
            PickItem(f, "cboClient", client)
            ' A date three days back, so an update that wrote today's date instead would show.
            Ctl(Of DateTimePicker)(f, "dtdate").Value = Today.AddDays(-3)
            Ctl(Of Control)(f, "txtDetails").Text = "Arrival notice sent"
            Quietly(Sub() Click(f, "btnAdd"))
        End Using
        Using f As New FreightUI.UIClientEmailAuditList
            Quietly(Sub() f.Show())
            ' The list starts three days back, so the audit falls in its range.
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = Today.AddDays(-3)
            Quietly(Sub() Click(f, "btnAllReports"))
            Dim lv As BrightIdeasSoftware.ObjectListView = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvAudits")
            ' Selecting the audit and raising OnClick lists its history below.
            lv.SelectedObject = lv.Objects.Cast(Of LansaVex.clientemailaudit).Single(Function(a) a.Client.name = client)
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            Settling()
            ' The typed details come back upper-cased.
            Assert.Equal("ARRIVAL NOTICE SENT", Assert.Single(Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvIssueHistory").Objects.Cast(Of LansaVex.clientemailaudit)).Details)
            ' Editing the audit from the list and updating it keeps the audit's own date (clientemailaudits.AuditDate), not today's.
            Dim t As New Timer With {.Interval = 100}
            ' Each tick clicks btnAdd and then btnExit on every open audit dialog, which the edit
            ' menu shows while PerformClick runs, so the update is saved and the dialog closed
            ' without a user.
            AddHandler t.Tick, Sub()
                                   For Each d As FreightUI.UIClientEmailAudit In Application.OpenForms.OfType(Of FreightUI.UIClientEmailAudit)().ToList()
                                       Click(d, "btnAdd")
                                       Click(d, "btnExit")
                                   Next
                               End Sub
            t.Start()
            Quietly(Sub() Part(Of ToolStripItem)(f, "tsEdit").PerformClick())
            ' Disposing stops the timer once the edit has returned.
            t.Dispose()
            Quietly(Sub() Click(f, "btnAllReports"))
            ' The audit's date must still be three days back after the update.
            Assert.Equal(Today.AddDays(-3), lv.Objects.Cast(Of LansaVex.clientemailaudit).Single(Function(a) a.Client.name = client).MailAuditDate)
        End Using
    End Sub

    ' An audit closed by an employee reads back with that employee as its closer.
    <Fact>
    Public Sub ClientEmailAudit_ReadsBackWhoClosedIt()
        TestDatabase.Use()
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("TEMA OIL "))
        Dim auditId As Integer = TestData.Insert("INSERT INTO clientemailaudits (Details, ClientID) VALUES ('RATES SENT', @p0)", clientId)
        Dim closer As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES ('KOFI', 'MENSAH')")
        ' ResolveIssue closes the audit with the employee and today's date and must report
        ' success.
        Assert.True(New LansaVex.clientemailaudit(auditId, C_ClosedBy:=New LansaVex.employee(closer), C_ClosedDate:=Today).ResolveIssue())
        ' Only one audit is stored for this client.
        Dim audit As LansaVex.clientemailaudit = Assert.Single(New LansaVex.clientemailaudit(C_Client:=New LansaVex.client(clientId)).SelectClientMailAudits().Cast(Of LansaVex.clientemailaudit))
        ' No opener was stored, so OpenedBy reads back as Nothing.
        Assert.Null(audit.OpenedBy)
        Assert.Equal(closer, audit.ClosedBy.employeeid)
    End Sub

    <Fact>
    Public Sub UILeaveManagement_SavesALeaveAndListsItPending()
        TestDatabase.Use()
        Dim name As String = Unique("KWAME")
        ' Two employees: name ASANTE, and ESI with name as last name, listed as ASANTE, name and
        ' name, ESI.
        TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'ASANTE'), ('ESI', @p0)", name)
        AsUser("Hr", True, Sub()
                               Using f As New FreightUI.UILeaveManagement
                                   Quietly(Sub() f.Show())
                                   ' The first employee is committed; the second one relieves.
                                   Commit(f, "cboEmployees", "ASANTE, " & name)
                                   PickItem(f, "cboRelievedBy", name & ", ESI")
                                   Dim link As LinkLabel = Ctl(Of LinkLabel)(f, "lnkAddLeave")
                                   ' The add link asks a question, answered Yes.
                                   Answering(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(Nothing)}), yes:=True)
                                   Dim row As ListViewItem = Assert.Single(Rows(f, "lvEmployeeLeave"))
                                   ' The leave's type is PAID ANNUAL LEAVE and column 5 its
                                   ' status, PENDING.
                                   Assert.Equal({"PAID ANNUAL LEAVE", "PENDING"}, {row.Text, row.SubItems(5).Text})
                               End Using
                           End Sub)
    End Sub

    ' The tracking screen's move menus (cmuIDF ... cmuDelivery) send each stage's code; the house then shows on that stage's list.
    <Fact>
    Public Sub MoveHouse_ListsTheHouseOnEachTrackingStageInTurn()
        TestDatabase.Use()
        Dim houseId As Integer = House(Unique("TRK"), Unique("CHIRANO "))
        ' One package object serves every stage query.
        Dim p As New LansaVex.package()
        ' True when any row a stage selector gives back is this house.
        Dim listed As Func(Of ArrayList, Boolean) = Function(rows) rows.Cast(Of LansaVex.package).Any(Function(x) x.norrarix.norrarixid = houseId)
        ' A new house must first be on the new house list.
        Assert.True(listed(p.selectNewHouseToWorkOn()))
        ' Each stage code paired with the selector that lists that stage, in tracking order.
        Dim stages As New List(Of KeyValuePair(Of String, Func(Of ArrayList))) From {
            New KeyValuePair(Of String, Func(Of ArrayList))("ccvr", Function() p.selectClientPackagesCCVR()),
            New KeyValuePair(Of String, Func(Of ArrayList))("boe", Function() p.selectClientPackagesBOE()),
            New KeyValuePair(Of String, Func(Of ArrayList))("com", Function() p.selectClientPackagesCompliance()),
            New KeyValuePair(Of String, Func(Of ArrayList))("do", Function() p.selectClientShippingLineRelease()),
            New KeyValuePair(Of String, Func(Of ArrayList))("exS", Function() p.selectClientPackagesExamination()),
            New KeyValuePair(Of String, Func(Of ArrayList))("trl", Function() p.selectClientPackagesDelivery())}
        Dim moving As New LansaVex.norrarix(houseId)
        For Each stage As KeyValuePair(Of String, Func(Of ArrayList)) In stages
            ' Each move must succeed and put the house on that stage's list before the next code
            ' is sent.
            Assert.True(moving.MoveHouse(stage.Key, "", 0, Date.MinValue))
            Assert.True(listed(stage.Value.Invoke()), "not listed after " & stage.Key)
        Next
        ' rfb with DELIVERY must take the house off the delivery list.
        Assert.True(moving.MoveHouse("rfb", "DELIVERY", 0, Date.MinValue))
        Assert.False(listed(p.selectClientPackagesDelivery()))
    End Sub

End Class
