' The shipment, sales and books areas: a dialog's bottom strip under Mono, port call discharges, deleting a
' marketing campaign, the consolidation tracking pages and the reset of the cash in hand.
Imports MySql.Data.MySqlClient
Public Class ShipmentSalesAndBooksTests

    ''' <summary>
    ''' Builds a name that stays apart from earlier rows: Ticks \ 10000 is whole milliseconds, Mod
    ''' 10000000 keeps the last seven digits, and D7 pads them. Ticks 638000000012345678 gives
    ''' 63800000001234 milliseconds and so prefix &amp; "0001234". The digits repeat about every 2.8
    ''' hours, and two calls in the same millisecond give the same name.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString("D7")
    End Function

    ''' <summary>
    ''' Runs one statement on its own new connection to the test database and gives the first column
    ''' of the first row, or Nothing when there is none; CALLs whose result is not needed go through
    ''' it too.
    ''' </summary>
    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                ' Values bind by position as @p0, @p1 and so on, so the SQL must use those names,
                ' and one value may appear in it several times.
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs a step and fails the test unless Answering reports nothing for it.
    ''' </summary>
    Private Shared Sub Quietly(action As Action)
        Assert.Empty(Answering(action))
    End Sub

    ' What a user's click or pick raises on a control (OnClick, OnCloseUp, OnLinkClicked ...).
    Private Shared Sub Raise(c As Control, onEvent As String, e As EventArgs)
        ' The On method is found by the runtime type of e, so the arguments object must be of the
        ' very type the method declares; with no match GetMethod gives Nothing and Invoke throws.
        ' Settling runs once the handler returns.
        c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Settling()
    End Sub

    ' Clicks the row of an object list that pick tells.
    Private Shared Sub ClickRow(f As Form, list As String, pick As Func(Of Object, Boolean))
        ' The list is held as Object, so SelectedObject and Objects bind late at run time; First
        ' throws when no row satisfies pick.
        Dim lv As Object = Ctl(Of Control)(f, list)
        lv.SelectedObject = CType(lv.Objects, IEnumerable).Cast(Of Object)().First(pick)
        ' The selection is set before OnClick so that the click handler reads the picked row.
        Raise(CType(lv, Control), "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Function HouseOf(o As Object) As Integer
        ' Throws InvalidCastException for a row that is not a LansaVex.package.
        Return CType(o, LansaVex.package).norrarix.norrarixid
    End Function

    ' A client's house bill of lading on its own master of the job type given; gives the house id.
    Private Shared Function House(bl As String, jobType As String) As Integer
        ' The master's BillOfLading, JobNumber and ContainerNumber all take bl, since @p0 is used
        ' three times, and JobType takes the given job type.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, ContainerNumber, JobType) VALUES (@p0, CURDATE(), @p0, @p0, @p1)", bl, jobType)
        ' The client is inserted first, as an argument, under a Unique name; the house then takes
        ' bl as its own bill of lading.
        Return TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("CLIENT ")), bl)
    End Function

    <Fact>
    Public Sub NewEstimate_ShowsItsBottomStripInsideTheWindow()
        TestDatabase.Use()
        Using f As New FreightUI.UINewEstimate
            f.Show()
            Settling()
            For Each c As String In {"btnFinalOK", "btnExit"}
                ' A control whose Bottom passes ClientSize.Height is drawn below the window's
                ' edge; both buttons are measured after Settling, once layout has run.
                Assert.True(Ctl(Of Control)(f, c).Bottom <= f.ClientSize.Height, c & " runs below the window's edge")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PortCall_RecordsADischargeAgainstWhatThePackageDeclared()
        TestDatabase.Use()
        Dim bl As String = Unique("PD")
        Dim houseId As Integer = House(bl, "BULK/ VESSEL")
        ' The package declares a weight of 12000 and 10 pieces; the page is expected to show that
        ' weight as 12 tonnes declared.
        Dim pkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, description, packagetype, packageweight, NoOfPkgs) VALUES (@p0, 'CLINKER', 'BULK', 12000, 10)", houseId)
        TestData.Insert("INSERT INTO portcalls (NorrarixID, PortCallNumber, StartDate, DateOfArrival, DateOfDeparture) VALUES (@p0, @p1, CURDATE(), CURDATE(), CURDATE())", houseId, "CALL-" & bl)
        Using f As New FreightUI.UIPortCalls
            Quietly(Sub() f.Show())
            ' Each of these lists must already be filled when the form has loaded.
            For Each combo In {"cboCallType", "cboPortCallStatus", "cboPurposeOfCall"}
                Assert.NotEmpty(Ctl(Of ComboBox)(f, combo).Items)
            Next
            ClickRow(f, "lvStevedore", Function(o) CType(o, LansaVex.portcall).PortCallNumber = "CALL-" & bl)
            Dim grid As DataGridView = Ctl(Of DataGridView)(f, "dgvDischarges")
            ' Seven cell values in the grid's column order; 7.5 and 6 are what the package row
            ' below must show as discharged.
            grid.Rows.Add(pkg, Today, 7.5D, 6, pkg, 0, 0)
            ' Exactly one message, ending in Inserted!, is allowed for the save.
            Assert.EndsWith("Inserted!", Assert.Single(Answering(Sub() Click(f, "btnUpdateDischargeTonnage"))))
            Dim row As DataGridViewRow = Ctl(Of DataGridView)(f, "dgvPortCallPackages").Rows(0)
            ' Worked: 12 declared less 7.5 discharged gives 4.5, and 10 pieces declared less 6
            ' discharged gives 4.
            Assert.Equal({12D, 7.5D, 4.5D, 10D, 6D, 4D}, {"TonnageDeclared", "TonnageDischarged", "TonnageDifference", "QuantityDeclared", "QuantityDischarged", "QuantityDifference"}.Select(Function(c) CDec(row.Cells(c).Value)))
            ' After the save the grid holds just the one entered row besides its empty new row.
            Assert.Equal(1, grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        End Using
    End Sub

    <Fact>
    Public Sub Marketing_DeletesThePickedCampaign()
        TestDatabase.Use()
        ' As after logging in as the seeded admin, who has no department.
        Dim main As Type = GetType(FreightUI.UIMarketing).Assembly.GetType("FreightUI.ModMain")
        ' Public shared session fields of ModMain, set directly without being put back.
        main.GetField("myuserid").SetValue(Nothing, 1)
        main.GetField("myDeptId").SetValue(Nothing, 0)
        Dim client As String = Unique("PZ CUSSONS ")
        TestData.Insert("INSERT INTO marketingcampaigns (CampaignStatus, clientid, ContactDate, ContactMode, NextContactDate, userid, LastFollowupDate) " &
                        "VALUES ('WARM', @p0, CURDATE(), 'EMAIL', CURDATE(), 1, CURDATE())", TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client))
        Using f As New FreightUI.UIMarketing
            Quietly(Sub() f.Show())
            ClickRow(f, "lvCampaigns", Function(o) CType(o, LansaVex.marketingcampaign).client.name = client)
            ' An update with the contact mode cleared is refused: the stored mode stays.
            Quietly(Sub() Click(f, "btnAdd"))
            Ctl(Of ComboBox)(f, "cboContactMode").SelectedIndex = 0
            Quietly(Sub() Click(f, "btnAdd"))
            ' The client name is unique, so the subquery yields a single client id.
            Assert.Equal("EMAIL", Scalar("SELECT ContactMode FROM marketingcampaigns WHERE clientid = (SELECT clientid FROM clients WHERE clientname = @p0)", client))
            Quietly(Sub() Click(f, "btnDelete"))
            ' The list is read after the delete and must hold no campaign for that client.
            Assert.DoesNotContain(Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvCampaigns").Objects.Cast(Of LansaVex.marketingcampaign), Function(c) c.client.name = client)
        End Using
    End Sub

    <Fact>
    Public Sub TrackConso_ListsGroupageSavesFreeHandTrackingAndTheDateALeadsDocumentsCameIn()
        TestDatabase.Use()
        ' One house of each job type, so each page can be checked for its own house.
        Dim groupage As Integer = House(Unique("GP"), "CONSOLIDATION"), freeHand As Integer = House(Unique("FH"), "FREE HAND SHIPMENT")
        Using f As New FreightUI.UIShipmentConsoMonitoring
            Quietly(Sub() f.Show())
            ' Selects a navigator page and lets the form settle, as a user's tab click would.
            Dim page As Action(Of String) = Sub(p)
                                                Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment").SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, p)
                                                Settling()
                                            End Sub
            page("krPageGroupage")
            ' The CONSOLIDATION house must appear on the groupage list.
            Assert.Contains(Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvGroupage").Objects.Cast(Of Object), Function(o) HouseOf(o) = groupage)
            page("krPageConsoLead")
            ClickRow(f, "lvConsoLead", Function(o) HouseOf(o) = groupage)
            Dim picker As DateTimePicker = Ctl(Of DateTimePicker)(f, "dtpConsoLeadDateReceived")
            ' A date three days back differs from today, so a stored default of today would fail
            ' the check.
            picker.Value = Today.AddDays(-3)
            ' The picked value is handed over the way a user's closing of the calendar does.
            Raise(picker, "OnCloseUp", EventArgs.Empty)
            ' The lead is read again from the list after CloseUp and must appear there exactly
            ' once.
            Dim lead As Object = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvConsoLead").Objects.Cast(Of Object).Single(Function(o) HouseOf(o) = groupage)
            Assert.Equal(Today.AddDays(-3), CType(lead, LansaVex.package).norrarix.DateDocReceived.Date)
            page("krPageFreehand")
            ClickRow(f, "lvFreeHandPending", Function(o) HouseOf(o) = freeHand)
            ' The status is set through Text, not picked from the list.
            Ctl(Of ComboBox)(f, "cboFreeHandStatus").Text = "AWAITING VESSEL"
            Ctl(Of DateTimePicker)(f, "dtpDateFileReceived").Value = Today
            Quietly(Sub() Click(f, "btnFHSAdd"))
            Dim saved As LansaVex.trackingconsolidation = Assert.Single(Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvFHS").Objects.Cast(Of LansaVex.trackingconsolidation))
            ' Both dates go through the short date pattern, so only the day is compared.
            Assert.Equal({"AWAITING VESSEL", Today.ToString("d")}, {saved.TrackingStatus, saved.DateDocsReceived.ToString("d")})
        End Using
    End Sub

    <Fact>
    Public Sub CashReset_BringsTheCashInHandToZeroThroughTheBooks()
        TestDatabase.Use()
        ' A currency under a Unique symbol keeps this test's accounts apart from others.
        Dim sym As String = Unique("R"), cur As Integer = TestData.Currency(sym)
        Scalar("CALL addaccount(1, 'Assets', '', 'Current Assets', 0, @p0, '', '')", cur)
        Scalar("CALL editcurrency(@p0, @p1)", cur, sym)
        ' The Current Assets account that addaccount made for the new currency.
        Dim account As Integer = CInt(Scalar("SELECT accountid FROM accounts WHERE accountName = 'Current Assets' AND CurrencyID = @p0", cur))
        ' Looks an item up by name under that account; Cash and Checking Account are expected to
        ' exist there, and a name not found gives 0 through CInt(Nothing).
        Dim item As Func(Of String, Integer) = Function(n) CInt(Scalar("SELECT accountItemId FROM accountitems WHERE accountid = @p0 AND accountItemName = @p1", account, n))
        ' 600 is posted between the Cash and Checking Account items in the new currency, giving
        ' Cash a balance for the reset to clear.
        Scalar("CALL postTransaction('', 600, NOW(), 'TAKINGS', @p0, @p1, 0, @p0, @p2, 0, @p3, 1, '')", account, item("Cash"), item("Checking Account"), cur)
        Using f As New FreightUI.addBankDeposit
            Quietly(Sub() f.Show())
            ' A forms timer ticks on the UI thread only while messages are pumped, so it reaches
            ' the message boxes the reset shows and presses OK on each; & is stripped because it
            ' marks a mnemonic in button text.
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each b As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                       b.Controls.OfType(Of Button).First(Function(x) x.Text.Replace("&", "") = "OK").PerformClick()
                                   Next
                               End Sub
            t.Start()
            Raise(Ctl(Of LinkLabel)(f, "lnkReset"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            ' Disposing stops the timer before the checks read the form.
            t.Dispose()
            Dim cash As ComboBox = Ctl(Of ComboBox)(f, "cboCashAccounts")
            ' Picks the Cash item by its id, so the in-hand box shows that item's balance.
            cash.SelectedIndex = cash.Items.IndexOf(cash.Items.Cast(Of LansaVex.accountItem).First(Function(i) i.AccountItemId = item("Cash")))
            Assert.Equal(0D, CDec(Ctl(Of Control)(f, "txtCashInHand").Text))
        End Using
        ' Worked: with Cash at Dr 600 after the posting, the one CASHRESET credit of 600 checked
        ' below brings Dr − Cr to 0.
        Assert.Equal(0D, CDec(Scalar("SELECT IFNULL(SUM(Dr - Cr), 0) FROM vwtransactionlines WHERE accountItemId = @p0", item("Cash"))))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM transactions WHERE EntryKey LIKE 'CASHRESET-%' AND CrAccountItemID = @p0 AND transAmount = 600", item("Cash"))))
    End Sub

    ' With no currency given, the freight cash and bank accounts listed are those of the default freight currency.
    <Fact>
    Public Sub FreightAssetsAccounts_WithNoCurrencyGivenAreThoseOfTheDefaultFreightCurrency()
        TestDatabase.Use()
        Dim cur As Integer = TestData.Currency(Unique("F"))
        ' Two statements in one command: every freightsetup row loses its default flag, then a
        ' single new row names the new currency as default.
        TestData.Insert("UPDATE freightsetup SET DefaultCurrency = 0; INSERT INTO freightsetup (CurrencyID, DefaultCurrency) VALUES (@p0, 1)", cur)
        Dim acc As Integer = TestData.Insert("INSERT INTO accounts (accountType, subaccountType, accountName, CurrencyID) VALUES ('Current Assets', 'Freight', @p0, @p1)", Unique("FREIGHT CASH "), cur)
        TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, 'TILL')", acc)
        Dim found As ArrayList = Nothing
        ' found is assigned inside the lambda so that the call runs under Quietly.
        Quietly(Sub() found = New LansaVex.account().SelectFreightAssetsAccount())
        ' Array equality demands exactly one item, from the new account, so accounts of any other
        ' currency must be left out.
        Assert.Equal({acc}, found.Cast(Of LansaVex.accountItem)().Select(Function(i) i.Account.accountId).ToArray())
    End Sub
End Class
