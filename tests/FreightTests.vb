' FREIGHT tab: a freight document is recorded, its freight invoiced, a receipt taken, the line and the principal
' paid, and the freight reports read back what was entered.
Public Class FreightTests

    ''' <summary>
    ''' Same tag scheme: prefix plus the current milliseconds modulo 10,000,000, up to seven digits.
    ''' Callers that take Substring(0, 6) of a one-letter prefix need at least five digits, or
    ''' Substring throws.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    ''' <summary>
    ''' FindString matches the first item beginning with text, ignoring case, and returns -1 when
    ''' none does. That -1 is set before the assert reports which combo lacked the text.
    ''' </summary>
    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo)
    End Sub

    ' A freight document (UINewFreight) of a new client, entered as a user does; gives its document number.
    Friend Shared Function FreightDocument(client As String) As String
        ' Each lookup row carries doc in its name, so the prefix match in Pick finds only the rows
        ' made for this document, even when earlier tests left similar names behind.
        Dim doc As String = Unique("FD")
        Dim line As Integer = TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", "LINE " & doc)
        ' The vessel is filed under the shipping line just inserted.
        TestData.Insert("INSERT INTO vessels (vesselname, shippinglineid) VALUES (@p0, @p1)", "MV " & doc, line)
        TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", "AGENT " & doc)
        TestData.Insert("INSERT INTO containertypes (containertypename, containertype) VALUES (@p0, 'DRY')", "40FT " & doc)
        TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", "ANTWERP " & doc)
        TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", "TEMA " & doc)
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Using f As New FreightUI.UINewFreight
            Answering(Sub() f.Show())
            ' btnAdd is pressed once before the fields are filled and again at the end to save.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtBillLading").Text = "BL" & doc
            Ctl(Of Control)(f, "txtBookNo").Text = doc
            Ctl(Of Control)(f, "txtContainerNo").Text = "MSKU" & doc
            Ctl(Of DateTimePicker)(f, "dtpETA").Value = Date.Today
            Pick(f, "cboShippingLine", "LINE " & doc)
            Pick(f, "cboVessel", "MV " & doc)
            Pick(f, "cboLoadingForwarder", "AGENT " & doc)
            Pick(f, "cboContainerType", "40FT " & doc)
            Pick(f, "cboPortOfLoading", "ANTWERP " & doc)
            Pick(f, "cboPortOfDischarge", "TEMA " & doc)
            Pick(f, "cboConsignee", client)
            Ctl(Of Control)(f, "txtDescription").Text = "Used cars"
            Ctl(Of Control)(f, "txtGrossWeight").Text = "1200"
            Ctl(Of Control)(f, "txtVolume").Text = "30"
            ' Answering returns the boxes shown, so comparing with an empty array fails with their
            ' captions and texts listed, and the save must show none.
            Assert.Equal(New String() {}, Answering(Sub() Click(f, "btnAdd")).ToArray())
            ' Assert.Single requires the results list to hold exactly this document after the
            ' save.
            Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)())
            ' The client column is compared upper-cased on both sides, so the list's casing does
            ' not matter.
            Assert.Equal({doc, "BL" & doc, client.ToUpper}, {row.Text, row.SubItems(1).Text, row.SubItems(2).Text.ToUpper})
        End Using
        Return doc
    End Function

    ' Raises a control's event as the keyboard or mouse does (its protected On... method).
    Private Shared Sub Raise(c As Control, onEvent As String, args As EventArgs)
        ' Only non-public instance methods are searched, so onEvent must name a protected or
        ' private On... member. DoEvents then runs what the handler queued.
        c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {args})
        Application.DoEvents()
    End Sub

    ' Two freights recorded on a document's house (frmFreight): 1000 of which 600 for the line, 50 and 20 commission.
    Friend Shared Sub Freights(doc As String, currency As String)
        ' The line share is amount * 6 \ 10 in integer arithmetic: 1000 gives 600 and 400 gives
        ' 240. Both freights take 50 freight commission and 20 document commission.
        Using f As New FreightUI.frmFreight
            Answering(Sub() f.Show())
            ' The house is found by typing its BL into the searcher and loading all its freights.
            Ctl(Of Control)(f, "txtSearcher").Text = "BL" & doc
            Click(f, "btnLoadAll")
            For Each amount As String In {"1000", "400"}
                Click(f, "btnAdd")
                Pick(f, "cboCurrency", currency)
                Ctl(Of Control)(f, "txtFreight").Text = amount
                Ctl(Of Control)(f, "txtLineFreight").Text = CStr(CInt(amount) * 6 \ 10)
                Ctl(Of Control)(f, "txtFreightCommission").Text = "50"
                Ctl(Of Control)(f, "txtDocCommission").Text = "20"
                ' Each save must pass without a message box.
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Next
            ' The freight column is sorted by text length, longest first, so "1,000.00" precedes
            ' "400.00" whatever order the list shows them in.
            Assert.Equal({"1,000.00", "400.00"}, Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text).OrderByDescending(Function(t) t.Length).ToArray())
        End Using
    End Sub

    ' A freight invoice of amount on the document's house (frmFreightInvoice, the BL typed in); gives its invoice number.
    Friend Shared Function Invoice(doc As String, amount As String, Optional yes As Boolean = False) As String
        Using f As New FreightUI.frmFreightInvoice
            Answering(Sub() f.Show())
            Dim bl As ComboBox = Ctl(Of ComboBox)(f, "cboHseBL")
            bl.Text = "BL" & doc
            ' Setting the text alone does not load the house; raising OnKeyUp on the combo does.
            ' yes is passed on so a caller can answer Yes to the prompts shown at that point, as
            ' the supplementary case does.
            Answering(Sub() Raise(bl, "OnKeyUp", New KeyEventArgs(Keys.D0)), yes)
            ' The form fills in the invoice number when the house loads, so an empty number means
            ' no house was taken.
            Dim number As String = Ctl(Of Control)(f, "txtInvoiceNumber").Text
            Assert.NotEqual("", number)
            Ctl(Of Control)(f, "txtAmount").Text = amount
            ' Final OK must save without any message box.
            Assert.Empty(Answering(Sub() Click(f, "btnFinalOK")))
            Return number
        End Using
    End Function

    <Fact>
    Public Sub UINewFreight_RecordsAFreightDocument()
        TestDatabase.Use()
        ' All the checks are inside FreightDocument.
        FreightDocument(Unique("TOYOTA GH "))
    End Sub

    ' A document found by its number, edited and updated, is found again with its new weight and description.
    <Fact>
    Public Sub UINewFreight_UpdatesADocumentAndListsTheChange()
        ' The document is found by number, opened for editing with btnAdd, changed, saved with
        ' btnAdd and searched again. The weight comes back with three decimals.
        TestDatabase.Use()
        Dim doc As String = FreightDocument(Unique("NISSAN GH "))
        Using f As New FreightUI.UINewFreight
            Answering(Sub() f.Show())
            Ctl(Of Control)(f, "txtSearch").Text = doc
            Click(f, "btnSearch1")
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtGrossWeight").Text = "900"
            Ctl(Of Control)(f, "txtDescription").Text = "Used buses"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Click(f, "btnSearch1")
            Assert.Equal({"900.000", "USED BUSES"}, {Ctl(Of Control)(f, "txtGrossWeight").Text, Ctl(Of Control)(f, "txtDescription").Text.ToUpper})
        End Using
    End Sub

    ' The port button opens Add Port once; the port added there is offered as port of loading and of discharge.
    <Fact>
    Public Sub UINewFreight_PortButtonOpensAddPortOnceAndOffersTheNewPort()
        ' A timer checks every 100 ms for a visible AddPort form. At the first sighting it inserts
        ' the port straight into the database, then closes the dialog, counting every sighting.
        TestDatabase.Use()
        Dim port As String = Unique("LOME ")
        Dim opened As Integer = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is FreightUI.AddPort AndAlso x.Visible).ToList()
                                   opened += 1
                                   If opened = 1 Then TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", port)
                                   d.Close()
                               Next
                           End Sub
        Using f As New FreightUI.UINewFreight
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            ' The timer starts only after the form is shown, so any AddPort it counts comes from
            ' the port button.
            t.Start()
            Try
                Answering(Sub() Click(f, "btnLoadingPort"))
            Finally
                t.Stop()
                t.Dispose()
            End Try
            Assert.Equal(1, opened)
            ' The port was inserted after the form filled its combos, so both picks succeeding
            ' means the form reloaded its ports once the dialog closed.
            Pick(f, "cboPortOfLoading", port)
            Pick(f, "cboPortOfDischarge", port)
        End Using
    End Sub

    ' A result row clicked offers Delete only to the groups that the form lets delete.
    <Fact>
    Public Sub UINewFreight_OffersDeleteOnlyToTheAccountsGroups()
        TestDatabase.Use()
        ' Two documents are recorded, so searching "FD", the prefix of every document number,
        ' lists more than one row.
        Dim doc As String = FreightDocument(Unique("KIA GH "))
        FreightDocument(Unique("HYUNDAI GH "))
        Dim group As Reflection.FieldInfo = GetType(FreightUI.UINewFreight).Assembly.GetType("FreightUI.ModMain").GetField("UserGroup")
        Dim was As Object = group.GetValue(Nothing)
        Using f As New FreightUI.UINewFreight
            Answering(Sub() f.Show())
            Ctl(Of Control)(f, "txtSearch").Text = "FD"
            For Each g As String In {"Frontdesk", "Accounts"}
                ' The group is set before each search and click, so the row click reads the group
                ' just set.
                group.SetValue(Nothing, g)
                Click(f, "btnSearch1")
                Dim lv As ListView = Ctl(Of ListView)(f, "lvResults")
                lv.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = doc).Selected = True
                Answering(Sub() Raise(lv, "OnClick", EventArgs.Empty))
                Assert.Equal(g = "Accounts", Ctl(Of Control)(f, "btnDelete").Enabled)
            Next
        End Using
        ' Put back after the loop so later tests see the group they started with.
        group.SetValue(Nothing, was)
    End Sub

    <Fact>
    Public Sub frmFreightInvoice_InvoicesTheRecordedFreightAndListsIt()
        TestDatabase.Use()
        Dim client As String = Unique("MELCOM ")
        Dim doc As String = FreightDocument(client)
        ' A six-character currency symbol cut from a fresh tag: "U" plus the first five digits.
        Dim cur As String = Unique("U").Substring(0, 6)
        TestData.Currency(cur)
        Freights(doc, cur)
        Dim number As String = Invoice(doc, "550")
        Using f As New FreightUI.UIFreightInvoiceList
            Answering(Sub() f.Show())
            ' Column 12 holds the invoice number, and Single fails unless it is listed exactly
            ' once.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvInvoices").Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(12).Text = number)
            ' Amounts are parsed and reformatted, so the list's number format does not matter: 550
            ' invoiced, 0 paid, 550 due.
            Assert.Equal({doc, client.ToUpper, "550.00", "0.00", "550.00"}, {row.SubItems(1).Text, row.SubItems(2).Text.ToUpper, CDec(row.SubItems(6).Text).ToString("0.00"), CDec(row.SubItems(7).Text).ToString("0.00"), CDec(row.SubItems(8).Text).ToString("0.00")})
        End Using
        ' A supplementary invoice begun on the invoiced house and cancelled leaves the next house's invoice plain.
        Dim doc2 As String = FreightDocument(Unique("KASAPREKO "))
        Freights(doc2, cur)
        Using f As New FreightUI.frmFreightInvoice
            Answering(Sub() f.Show())
            Dim bl As ComboBox = Ctl(Of ComboBox)(f, "cboHseBL")
            bl.Text = "BL" & doc
            ' The first BL is already invoiced. Yes answers the prompt shown for it, and btnExit
            ' then cancels without a message box.
            Answering(Sub() Raise(bl, "OnKeyUp", New KeyEventArgs(Keys.D0)), yes:=True)
            Assert.Empty(Answering(Sub() Click(f, "btnExit")))
            bl.Text = "BL" & doc2
            ' The second house must load with no prompt at all.
            Assert.Empty(Answering(Sub() Raise(bl, "OnKeyUp", New KeyEventArgs(Keys.D0))))
            Dim second As String = Ctl(Of Control)(f, "txtInvoiceNumber").Text
            Assert.NotEqual("", second)
            Ctl(Of Control)(f, "txtAmount").Text = "300"
            Assert.Empty(Answering(Sub() Click(f, "btnFinalOK")))
            Assert.Equal(0D, QueryValue("SELECT supplementary FROM freightinvoices WHERE freightinvoiceid = @p0", second))
        End Using
    End Sub

    ' A freight cash account of the currency (its one item bears the account's name); gives the account id.
    Friend Shared Function CashAccount(currency As String) As Integer
        ' INSERT ... SELECT takes CurrencyID from the freightcurrencies row whose symbol is
        ' currency, so the account is in that currency, filed under category 1 as Assets, Freight.
        Dim acc As Integer = TestData.Insert("INSERT INTO accounts (accountcategoryid, accountType, subaccountType, accountName, CurrencyID) SELECT 1, 'Assets', 'Freight', 'Freight Local Cash', freightcurrencyid FROM freightcurrencies WHERE currencysymbol = @p0", currency)
        ' The item name 'Freight Local Cash' is what the payment calls pass as the item name and
        ' what the trial balance rows are matched on.
        TestData.Insert("INSERT INTO accountitems (accountid, accountItemName, accountItemType) VALUES (@p0, 'Freight Local Cash', 'Assets')", acc)
        Return acc
    End Function

    Private Shared Function QueryValue(sql As String, ParamArray values() As Object) As Decimal
        ' Reads one value straight from the test database over its own MySQL connection. values
        ' bind in order to @p0, @p1 and so on.
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim v As Object = cmd.ExecuteScalar()
                ' A NULL or a query with no row gives 0; any other value must convert to Decimal.
                Return If(v Is DBNull.Value OrElse v Is Nothing, 0D, CDec(v))
            End Using
        End Using
    End Function

    ' Picks the only freight account offered and pays amount with btn (answering Yes to the date and amount checks).
    Private Shared Sub PayFrom(f As Form, amount As String, btn As String)
        Dim acc As ComboBox = Ctl(Of ComboBox)(f, "cboCashTransfer")
        ' Exactly one account must be offered: the one CashAccount made for the selected row's
        ' currency.
        Assert.Equal(1, acc.Items.Count)
        acc.SelectedIndex = 0
        Ctl(Of Control)(f, "txtAmountPaid").Text = amount
        Answering(Sub() Click(f, btn), yes:=True)
    End Sub

    <Fact>
    Public Sub frmAcceptFreight_TakesAReceiptThatTheListsAndTheCashAccountShow()
        TestDatabase.Use()
        Dim client As String = Unique("KOJO MOTORS ")
        Dim doc As String = FreightDocument(client)
        Dim cur As String = Unique("R").Substring(0, 6)
        TestData.Currency(cur)
        Freights(doc, cur)
        Dim number As String = Invoice(doc, "550")
        Dim acc As Integer = CashAccount(cur)
        Using f As New FreightUI.frmAcceptFreight
            Answering(Sub() f.Show())
            Dim clients As ComboBox = Ctl(Of ComboBox)(f, "cboClient")
            clients.SelectedIndex = clients.FindString(client)
            ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, which
            ' WinForms raises only for a user's choice, so it is raised here to load the client's
            ' invoices.
            Raise(clients, "OnSelectionChangeCommitted", EventArgs.Empty)
            ' The client's one open invoice shows 550 in column 5.
            Assert.Equal("550", CDec(Assert.Single(Ctl(Of ListView)(f, "lvFreight").Items.Cast(Of ListViewItem)()).SubItems(5).Text).ToString("0"))
            PayFrom(f, "300", "btnAdd")
            Assert.True(Ctl(Of Button)(f, "btnReceipt").Enabled)
        End Using
        Using f As New FreightUI.UIFreightPaymentList
            Answering(Sub() f.Show())
            ' The row is found by invoice number in column 2. It should show the client, CASH, 300
            ' paid and 550 − 300 = 250 left.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvPaymentList").Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(2).Text = number)
            Assert.Equal({client.ToUpper, "CASH", "300", "250"}, {row.SubItems(5).Text.ToUpper, row.SubItems(7).Text, CDec(row.SubItems(8).Text).ToString("0"), CDec(row.SubItems(9).Text).ToString("0")})
        End Using
        ' The receipt raises the new cash account's balance by the 300 received.
        Assert.Equal(300D, QueryValue("SELECT accountBalance FROM accounts WHERE accountid = @p0", acc))
    End Sub

    ' The document's freights as the Pay Line search finds them: principal share and line freight due of each.
    Private Shared Function Shares(doc As String) As String()
        ' Sorted by freight, largest first, so the 1000 freight leads. Each entry reads
        ' principal/line due, rounded to whole units.
        Return New Freight().selectFreightByParameter(doc).Cast(Of Freight)().OrderByDescending(Function(r) r.freight).Select(Function(r) r.PrincipalAmt.ToString("0") & "/" & r.LinePrincipalFreightDue.ToString("0")).ToArray()
    End Function

    <Fact>
    Public Sub Freight_PrincipalShareIsFreightLessLineShareAndCommissions()
        TestDatabase.Use()
        Dim doc As String = FreightDocument(Unique("GOIL "))
        Dim cur As String = Unique("P").Substring(0, 6)
        TestData.Currency(cur)
        Freights(doc, cur)
        ' Principal is freight less the line share and both commissions: 1000 − 600 − 50 − 20 =
        ' 330 and 400 − 240 − 50 − 20 = 90. Line due is still the whole line share, 600 and 240.
        Assert.Equal({"330/600", "90/240"}, Shares(doc))
    End Sub

    ' The freight search finds a freight by a word of its instructions, with its amount, currency and house.
    <Fact>
    Public Sub Freight_SearchFindsAFreightByAWordOfItsInstructions()
        TestDatabase.Use()
        Dim word As String = Unique("KUMASI")
        ' The freight is inserted straight into the table with houseID 7 and currency 3, so the
        ' search is checked against values set here.
        Dim id As Integer = TestData.Insert("INSERT INTO freights (houseID, freight, FreightCurrencyid, FreightInstructions) VALUES (7, 1500, 3, @p0)", "Deliver to " & word)
        Dim found As Freight = Nothing
        ' Answering makes any message box from the search fail Assert.Empty, and Assert.Single
        ' needs exactly one match for the unique word.
        Assert.Empty(Answering(Sub() found = Assert.Single(New Freight().searchfreight(word).Cast(Of Freight)())))
        Assert.Equal({id, 1500D, 3, 7}, {found.freightid, found.freight, found.myfreightcurrency.freightcurrencyid, found.House.norrarixid})
    End Sub

    <Fact>
    Public Sub UIFreightLinePayments_PaysTheLineOfAFreightAndTheLinePayListShowsIt()
        TestDatabase.Use()
        Dim doc As String = FreightDocument(Unique("DZATA "))
        Dim cur As String = Unique("L").Substring(0, 6)
        TestData.Currency(cur)
        Freights(doc, cur)
        Dim acc As Integer = CashAccount(cur)
        Dim owed As Decimal
        Using f As New FreightUI.UIFreightLinePayments
            Answering(Sub() f.Show())
            ' The total owed to lines before the payment, kept to check the drop afterwards.
            owed = CDec(Ctl(Of Label)(f, "lblTotalLiability").Text)
            Dim lv As ListView = Ctl(Of ListView)(f, "lvFreight")
            ' The row of this document's 1000 freight, whose line share in column 5 is 600.
            Dim row As ListViewItem = lv.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(2).Text = "BL" & doc AndAlso CDec(i.SubItems(5).Text) = 600)
            row.Selected = True
            Raise(lv, "OnClick", EventArgs.Empty)
            PayFrom(f, "600", "btnRecord")
        End Using
        ' The paid freight's line due falls to 0 while its principal stays 330; the 400 freight is
        ' untouched.
        Assert.Equal({"330/0", "90/240"}, Shares(doc))
        Using f As New FreightUI.UIFreightLinePayments
            Answering(Sub() f.Show())
            ' Reopening the form reloads the total, now 600 lower.
            Assert.Equal(owed - 600, CDec(Ctl(Of Label)(f, "lblTotalLiability").Text))
        End Using
        Using f As New FreightUI.UILineFreightPaymentList
            Answering(Sub() f.Show())
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvFreight").Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(2).Text = doc)
            Assert.Equal({"CASH", "600"}, {row.SubItems(7).Text, CDec(row.SubItems(8).Text).ToString("0")})
        End Using
        ' The line payment goes out of the cash account, leaving it at −600.
        Assert.Equal(-600D, QueryValue("SELECT accountBalance FROM accounts WHERE accountid = @p0", acc))
    End Sub

    <Fact>
    Public Sub UIFreightLinePayments_PaysARowOfAnotherCurrencyFromThatCurrencysAccount()
        TestDatabase.Use()
        ' Two documents, each in its own currency with its own cash account.
        Dim docs As New List(Of String), accounts As New List(Of Integer)
        For Each prefix As String In {"A", "B"}
            Dim doc As String = FreightDocument(Unique("ASANTE " & prefix & " "))
            Dim cur As String = Unique(prefix).Substring(0, 6)
            TestData.Currency(cur)
            Freights(doc, cur)
            docs.Add(doc) : accounts.Add(CashAccount(cur))
        Next
        Using f As New FreightUI.UIFreightLinePayments
            Answering(Sub() f.Show())
            Dim lv As ListView = Ctl(Of ListView)(f, "lvFreight")
            For Each doc As String In docs
                ' Clearing first keeps a single row selected when OnClick fires.
                lv.SelectedItems.Clear()
                lv.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(2).Text = "BL" & doc AndAlso CDec(i.SubItems(5).Text) = 600).Selected = True
                Raise(lv, "OnClick", EventArgs.Empty)
                ' An account is chosen while A's row is selected. Selecting B's row afterwards
                ' must replace the offered accounts with B's, which PayFrom checks by requiring
                ' exactly one.
                If doc = docs(0) Then Ctl(Of ComboBox)(f, "cboCashTransfer").SelectedIndex = 0
            Next
            PayFrom(f, "600", "btnRecord")
        End Using
        ' The 600 comes out of B's account only: A stays at 0 and B ends at −600.
        Assert.Equal({0D, -600D}, accounts.Select(Function(a) QueryValue("SELECT accountBalance FROM accounts WHERE accountid = @p0", a)).ToArray())
    End Sub

    <Fact>
    Public Sub UIPayFreightPrincipal_PaysThePrincipalsFromTheDefaultCurrencysAccount()
        TestDatabase.Use()
        Dim doc As String = FreightDocument(Unique("BLUE SKIES "))
        Dim cur As String = Unique("D").Substring(0, 6)
        Dim curId As Integer = TestData.Currency(cur)
        Freights(doc, cur)
        ' Two statements in one command: every setup row loses its default flag, then a row making
        ' this currency the default is added.
        TestData.Insert("UPDATE freightsetup SET DefaultCurrency = 0; INSERT INTO freightsetup (CurrencyID, DefaultCurrency) VALUES (@p0, 1)", curId)
        Dim acc As Integer = CashAccount(cur)
        Dim owed As Decimal
        Using f As New FreightUI.UIPayFreightPrincipal
            Answering(Sub() f.Show())
            owed = CDec(Ctl(Of Control)(f, "lnkTotalFreightLiability").Text)
            PayFrom(f, "100", "btnRecord")
            ' The 100 paid lowers the total principal liability by exactly 100.
            Assert.Equal(owed - 100, CDec(Ctl(Of Control)(f, "lnkTotalFreightLiability").Text))
        End Using
        ' The payment leaves the cash account at −100.
        Assert.Equal(-100D, QueryValue("SELECT accountBalance FROM accounts WHERE accountid = @p0", acc))
        ' Paid from the 'Freight Local Cash' item, so the payment is a cash one.
        Assert.Equal(1D, QueryValue("SELECT COUNT(*) FROM freightpayments WHERE PaymentType = 'PRINCIPAL' AND CrAccountID = @p0 AND paymentmode = 'CASH'", acc))
    End Sub

    Private Shared Function DataOf(f As Form, name As String) As DataSet
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        ' Reads a property only, never a field, and casts it to a DataSet.
        Return CType(f.GetType().GetProperty(name, flags).GetValue(f), DataSet)
    End Function

    ' The rows of a report screen's table that hold the value in the column.
    Private Shared Function ReportRows(f As Form, data As String, table As String, column As String, value As String) As DataRow()
        ' Each row's column is turned into a string with CStr and must equal value exactly.
        Return DataOf(f, data).Tables(table).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r(column)) = value).ToArray()
    End Function

    <Fact>
    Public Sub FreightReports_ShowTheFreightsReceiptsAndLinePaymentsEntered()
        TestDatabase.Use()
        Dim client As String = Unique("KINAPHARMA ")
        Dim doc As String = FreightDocument(client)
        Dim cur As String = Unique("T").Substring(0, 6)
        TestData.Currency(cur)
        Freights(doc, cur)
        Invoice(doc, "550")
        Dim acc As Integer = CashAccount(cur)
        ' The one item CashAccount added to the account.
        Dim item As Integer = CInt(QueryValue("SELECT accountItemId FROM accountitems WHERE accountid = @p0", acc))
        ' The client's id is looked up by name, and the first open invoice that
        ' selectopenfreightinvoice returns for it is taken.
        Dim inv As freightinvoice = CType(New freightinvoice(0, 0, Nothing, New client(CInt(QueryValue("SELECT clientid FROM clients WHERE clientname = @p0", client)))).selectopenfreightinvoice()(0), freightinvoice)
        ' A 200 CASH receipt against the 550 invoice, posted directly to the cash account and its
        ' item.
        Dim pay As New freightpayment(0, 550, 200, 0, Date.Today, New User(1), "CASH", New chequenumber(), inv)
        Assert.NotNull(pay.addfreightpayment(0, acc, item, "Assets", "Freight Local Cash"))
        ' The 1000 freight, whose line share is 600.
        Dim line As Freight = New Freight().selectFreightByParameter(doc).Cast(Of Freight)().Single(Function(r) r.freight = 1000)
        ' A 600 CASH line payment on that freight, carried by a freightinvoice built around it.
        pay = New freightpayment(0, 600, 600, 0, Date.Today, New User(1), "CASH", New chequenumber(), New freightinvoice(pFreight:=New Freight(line.freightid, 0, line.myfreightcurrency)))
        Assert.NotNull(pay.addLineFreightPayment(0, acc, item, "Assets", "Freight Local Cash"))
        Using f As New FreightUI.UIFreightReport
            Answering(Sub() f.Show())
            Dim r As DataRow = Assert.Single(ReportRows(f, "DsFreight", "dtFreightPayments1", "BookingNumber", doc))
            ' 200 received in cash, leaving 550 − 200 = 350 due.
            Assert.Equal({"200", "CASH", "350"}, {CDec(r("Cash")).ToString("0"), CStr(r("paymentmode")), CDec(r("balance")).ToString("0")})
        End Using
        Using f As New FreightUI.UIFreightReceiptsInHouse
            Answering(Sub() f.Show())
            Click(f, "btnRefresh")
            Click(f, "btnRefresh")
            ' After two refreshes the company details still hold one row, so a refresh does not
            ' add a second copy.
            Assert.Equal(1, DataOf(f, "DsFreight").Tables("dtCompanyDetails").Rows.Count)
            ' Two rows for the document, one per freight, each showing the invoice's 200 paid and
            ' 350 due.
            Assert.Equal({"200/350", "200/350"}, ReportRows(f, "DsFreight", "dtFreight", "BookingNumber", doc).Select(Function(r) CDec(r("customerTotalPaid")).ToString("0") & "/" & CDec(r("customerAmtDue")).ToString("0")).ToArray())
        End Using
        Using f As New FreightUI.UIFreightLinePaymentsRpt
            Answering(Sub() f.Show())
            Click(f, "btnRefresh")
            Dim r As DataRow = Assert.Single(ReportRows(f, "DsFreight", "dtFreight1", "BookingNumber", doc))
            ' The 1000 freight: its 600 line share is paid in full, 0 is due, and the principal is
            ' 330.
            Assert.Equal({"600", "0", "330"}, {CDec(r("LineFreightPaid")).ToString("0"), CDec(r("LineFreightDue")).ToString("0"), CDec(r("PrincipalAmt")).ToString("0")})
        End Using
        Using f As New FreightUI.UIFreightLineDue
            Answering(Sub() f.Show())
            Click(f, "btnAll")
            Dim r As DataRow = Assert.Single(ReportRows(f, "DsFreight", "dtFreight1", "BookingNumber", doc))
            ' Only the 400 freight still owes its line, 240.
            Assert.Equal("240", CDec(r("LineFreightDue")).ToString("0"))
        End Using
        Using f As New FreightUI.UIFreightTrialBalance
            Answering(Sub() f.Show())
            Dim rows As DataRow() = DataOf(f, "DsReports").Tables("dtTrialBalance").Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("AccountName")) = "Freight Local Cash").ToArray()
            ' The checks use ≥ because other tests' accounts share the name Freight Local Cash in
            ' the same database. The 200 receipt is a debit and the 600 line payment a credit.
            Assert.True(rows.Sum(Function(r) CDec(r("Dr"))) >= 200 AndAlso rows.Sum(Function(r) CDec(r("Cr"))) >= 600)
        End Using
    End Sub

    ' The freight trial balance's Freight Liability line (credits less debits).
    Private Shared Function LiabilityHeld() As Decimal
        Using f As New FreightUI.UIFreightTrialBalance
            Answering(Sub() f.Show())
            ' Opens the trial balance form on each call, so the figure covers the postings up to
            ' that moment.
            Return DataOf(f, "DsReports").Tables("dtTrialBalance").Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("AccountName")) = "Freight Liability").Sum(Function(r) CDec(r("Cr")) - CDec(r("Dr")))
        End Using
    End Function

    <Fact>
    Public Sub frmAcceptFreight_ReceiptIntoALocalAccountPostsAtTheDefaultRateAndTheLiabilityHoldsItUntilTheLineIsPaid()
        TestDatabase.Use()
        Dim client As String = Unique("JAPAN MOTORS ")
        Dim doc As String = FreightDocument(client)
        Dim cur As String = Unique("E").Substring(0, 6)
        Dim curId As Integer = TestData.Currency(cur)
        ' Three statements: this currency gets exchange rate 2, every setup row loses its default
        ' flag, and this currency becomes the default.
        TestData.Insert("UPDATE freightcurrencies SET exchangerate = 2 WHERE freightcurrencyid = @p0; UPDATE freightsetup SET DefaultCurrency = 0; INSERT INTO freightsetup (CurrencyID, DefaultCurrency) VALUES (@p0, 1)", curId)
        Freights(doc, cur)
        Dim number As String = Invoice(doc, "550")
        Dim acc As Integer = CashAccount(cur)
        ' The account's type is changed to 'Freight Local Assets'.
        TestData.Insert("UPDATE accounts SET accountType = 'Freight Local Assets' WHERE accountid = @p0", acc)
        ' The liability is read before the receipt because other tests post to it too.
        Dim held As Decimal = LiabilityHeld()
        Using f As New FreightUI.frmAcceptFreight
            Answering(Sub() f.Show())
            Dim clients As ComboBox = Ctl(Of ComboBox)(f, "cboClient")
            clients.SelectedIndex = clients.FindString(client)
            Raise(clients, "OnSelectionChangeCommitted", EventArgs.Empty)
            PayFrom(f, "300", "btnAdd")
        End Using
        Using f As New FreightUI.UIFreightInvoiceList
            Answering(Sub() f.Show())
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvInvoices").Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(12).Text = number)
            ' 300 paid, leaving 550 − 300 = 250 due.
            Assert.Equal({"300.00", "250.00"}, {CDec(row.SubItems(7).Text).ToString("0.00"), CDec(row.SubItems(8).Text).ToString("0.00")})
        End Using
        ' The 300 received into the local account at rate 2 adds 300 × 2 = 600 to the liability.
        Assert.Equal(held + 600, LiabilityHeld())
        Dim line As Freight = New Freight().selectFreightByParameter(doc).Cast(Of Freight)().Single(Function(r) r.freight = 400)
        Dim item As Integer = CInt(QueryValue("SELECT accountItemId FROM accountitems WHERE accountid = @p0", acc))
        Dim pay As New freightpayment(0, 240, 240, 0, Date.Today, New User(1), "CASH", New chequenumber(), New freightinvoice(pFreight:=New Freight(line.freightid, 0, line.myfreightcurrency)))
        ' Pays the 400 freight's line share of 240.
        Assert.NotNull(pay.addLineFreightPayment(0, acc, item, "Freight Local Assets", "Freight Local Cash"))
        ' The 240 line payment at rate 2 takes 480 off, so 600 − 480 = 120 stays held.
        Assert.Equal(held + 120, LiabilityHeld())
        ' The account holds 300 × 2 received less 240 × 2 paid, which is 120.
        Assert.Equal(120D, QueryValue("SELECT accountBalance FROM accounts WHERE accountid = @p0", acc))
    End Sub
End Class
