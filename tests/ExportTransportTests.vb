' EXPORT and TRANSPORT tabs: activities and bookings are logged, booked containers are placed in a shipyard, transport
' is invoiced and paid, vehicles and trips are recorded, and the transport reports read back what was entered.
Public Class ExportTransportTests

    Private Shared Function Unique(prefix As String) As String
        ' Unlike the padded Unique of the expense tests, this one is not padded. Mod binds before
        ' &, so ticks of 123456789012345 give 12345678901 ms and a suffix of 5678901, while a
        ' small remainder gives fewer digits.
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' FindString takes the first item that starts with the text, ignoring case, so a prefix
        ' such as TRUCK is enough. The assert names the text and the combo when nothing matches.
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo)
    End Sub

    Private Shared Function Rows(f As Form, list As String) As ListViewItem()
        ' The items are copied into an array, so later changes to the list do not alter what a
        ' caller holds.
        Return Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem)().ToArray()
    End Function

    Private Shared Function Table(f As Form, data As String, name As String) As DataRow()
        ' The form's DataSet property is read by name, public or not, and the named table's rows
        ' are returned. A wrong property name makes GetProperty return Nothing, which fails with a
        ' null reference.
        Dim ds As DataSet = CType(f.GetType().GetProperty(data, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(f), DataSet)
        Return ds.Tables(name).Rows.Cast(Of DataRow)().ToArray()
    End Function

    ' Runs a step and answers each message box it shows with OK (FormDriver.Answering answers only Yes).
    Private Shared Sub Confirming(action As Action)
        ' A Windows Forms timer ticks on the UI thread, so it fires while a modal message box
        ' pumps messages during the action. Each tick clears every open box.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied with ToList because clicking a button
                               ' closes its box and changes Application.OpenForms while it is
                               ' walked. The mnemonic ampersand is dropped before captions are
                               ' compared.
                               For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(b) b.GetType().Name = "MessageBoxForm").ToList()
                                   Dim ok As Button = box.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK" OrElse b.Text.Replace("&", "") = "Yes")
                                   If ok IsNot Nothing Then ok.PerformClick() Else box.Close()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when the action throws, so it cannot click
            ' boxes shown by a later step.
            t.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Activity_AddsAnActivityOfASeededTypeThatTheLogBookOffers()
        TestDatabase.Use()
        ' The prefix is 14 characters long, so Substring(14) below leaves only the numeric suffix.
        Dim name As String = Unique("Empty Booking ")
        Using f As New FreightUI.Activity
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            Pick(f, "cboActivityType", "EXPORT")
            Ctl(Of Control)(f, "txtActivity").Text = name
            ' The second btnAdd click saves, and no message is expected.
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            ' The list shows the name in upper case with the type in subitem 1. Single also fails
            ' if the name was listed twice.
            Dim added As ListViewItem = Rows(f, "lvResults").Single(Function(i) i.Text = name.ToUpper AndAlso i.SubItems(1).Text = "EXPORT")
            ' The search lists activities, with the id that edit and delete use.
            Ctl(Of Control)(f, "txtsearch").Text = name.Substring(14)
            Click(f, "btnSearch")
            ' Searching by the numeric suffix must return one row whose id in subitem 2 equals the
            ' one shown when it was added.
            Assert.Equal({name.ToUpper, added.SubItems(2).Text}, Rows(f, "lvResults").Select(Function(i) {i.Text, i.SubItems(2).Text}).Single())
        End Using
        Using f As New FreightUI.LogBookEntry
            Answering(Sub() f.Show())
            ' Pick asserts that the log book's activity combo offers the new activity.
            Pick(f, "Cboactivity", name.ToUpper)
        End Using
    End Sub

    <Fact>
    Public Sub BookingList_PlacesABookedContainerInAShipyardThatTheShipyardAndShippingActivitiesShow()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "COCOBOD " & tag)
        ' The INSERT takes its activity id from the first EXPORT row of log_activities, so the
        ' seeded log is an EXPORT activity.
        Dim log As Integer = TestData.Insert("INSERT INTO logbook (logDate, ClientID, Billoflading, logActivity) SELECT CURDATE(), @p0, @p1, activityid FROM log_activities WHERE activitytype = 'EXPORT' LIMIT 1", client, "BK" & tag)
        ' A booking of 2 containers is tied to the log, so the export details form can list the
        ' log as booked.
        TestData.Insert("INSERT INTO bookings (logid, NumberBooked, BookingDate) VALUES (@p0, 2, CURDATE())", log)
        TestData.Insert("INSERT INTO companyyards (yardname, ShipYard) VALUES (@p0, 1)", "GOLDEN JUBILEE " & tag)
        TestData.Insert("INSERT INTO containertypes (containertypename) VALUES (@p0)", "20FT " & tag)
        Using f As New FreightUI.UIExportContainerDetails
            Answering(Sub() f.Show())
            Settling()
            Dim booked As Object = Ctl(Of Control)(f, "lvBookedContainers")
            ' Objects is reached late-bound through Object and cast to LogBook to find the seeded
            ' log's id.
            Assert.Contains(CType(booked.Objects, IEnumerable).Cast(Of LogBook)(), Function(l) l.LogID = log)
        End Using
        ' The form is opened with the seeded bill of lading, client id and log id, and 0 as its
        ' first argument. The container added here is the one the Booking List is then expected to
        ' list.
        Using f As New FreightUI.UITransportContainers(0, "BK" & tag, client, log)
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtContainerNo").Text = "GESU" & tag
            Dim types As ComboBox = Ctl(Of ComboBox)(f, "cboContainerType")
            types.SelectedIndex = types.FindString("20FT " & tag)
            ' Comparing with an empty array requires the save to show no message.
            Assert.Equal(New String() {}, Answering(Sub() Click(f, "btnAdd")).ToArray())
        End Using
        Using f As New FreightUI.UIBookingList
            Answering(Sub() f.Show())
            ' The container's row is checked, then the yard and customer are picked. The click is
            ' wrapped in Confirming because it asks for OK.
            Rows(f, "lvResults").Single(Function(i) i.SubItems(2).Text = "GESU" & tag).Checked = True
            Pick(f, "cboDestYard", "GOLDEN JUBILEE " & tag)
            Pick(f, "cboCustomers", "COCOBOD " & tag)
            Confirming(Sub() Click(f, "btnAdd"))
            ' Once placed, the container must leave the booking list and appear in the shipyard
            ' list with the yard name in its first column.
            Assert.DoesNotContain(Rows(f, "lvResults"), Function(i) i.SubItems(2).Text = "GESU" & tag)
        End Using
        Using f As New FreightUI.UIShipYardContainers
            Answering(Sub() f.Show())
            Dim row As ListViewItem = Rows(f, "lvResults").Single(Function(i) i.SubItems(1).Text = "GESU" & tag)
            Assert.Equal("GOLDEN JUBILEE " & tag, row.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddContainersToBooking_ListsAndStoresEachBookingsOwnContainers()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "OLAM " & tag)
        TestData.Insert("INSERT INTO containertypes (containertypename) VALUES (@p0)", "40FT " & tag)
        ' Two logs of the same client are handled in turn. The second form starts with an empty
        ' list, which shows the first pass's container is not listed under the second log.
        For Each ref As String In {"BA", "BB"}
            Dim log As Integer = TestData.Insert("INSERT INTO logbook (logDate, ClientID, Billoflading) VALUES (CURDATE(), @p0, @p1)", client, ref & tag)
            Using f As New FreightUI.UITransportContainers(0, ref & tag, client, log)
                Answering(Sub() f.Show())
                Assert.Empty(Rows(f, "lvContainers"))
                Click(f, "btnAdd")
                Ctl(Of Control)(f, "txtContainerNo").Text = "MSKU" & ref & tag
                Pick(f, "cboContainerType", "40FT " & tag)
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
                ' The saved container is expected alone, with its log id in subitem 10, tying it
                ' to the log it was entered under.
                Assert.Equal({"MSKU" & ref & tag & " " & log}, Rows(f, "lvContainers").Select(Function(i) i.Text & " " & i.SubItems(10).Text).ToArray())
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AddCompanyVehicle_SavesTwoTrucksInARowThatTheVehicleDetailsReportShows()
        TestDatabase.Use()
        Dim tag As String = Unique("GT ")
        Dim dept As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "TRANSPORT " & tag)
        ' The employee belongs to the seeded department and gets a basic-salary row. The vehicle
        ' combo is then expected to offer the employee as last name, comma, first name.
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname, deptid) VALUES (@p0, 'MENSAH', @p1)", "KWAKU" & tag, dept)
        TestData.Insert("INSERT INTO payrollbasicsalary (employeeid) VALUES (@p0)", emp)
        Using f As New FreightUI.AddCompanyVehicle
            Answering(Sub() f.Show())
            ' The same open form saves two vehicles back to back, so the second save needs the
            ' form ready for a new entry after the first.
            For Each reg As String In {tag & "-1", tag & "-2"}
                Click(f, "btnAdd")
                Ctl(Of Control)(f, "txtVehicleReg").Text = reg
                Ctl(Of Control)(f, "txtVehicleMake").Text = "DAF"
                Ctl(Of Control)(f, "txtChasis").Text = "CH" & reg
                Pick(f, "cboVehicleType", "TRUCK")
                Pick(f, "cboEmployee", "MENSAH, KWAKU" & tag)
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Next
        End Using
        Using f As New FreightUI.UIAllVehicleDetails
            Answering(Sub() f.Show())
            ' Car numbers are matched by upper-cased prefix. With a tag of GT 5678901, both GT
            ' 5678901-1 and GT 5678901-2 qualify.
            Dim trucks As DataRow() = Table(f, "dsContainers", "dtVehicledetails").Where(Function(r) CStr(r("Carnumber")).StartsWith(tag.ToUpper)).ToArray()
            ' Each row joins VehicleType and EmployeeName, and both rows must show the truck type
            ' and the chosen employee.
            Assert.Equal({"TRUCK KWAKU" & tag, "TRUCK KWAKU" & tag}, trucks.Select(Function(r) r("VehicleType") & " " & r("EmployeeName")).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub UIDayTruckTrips1_ShowsEachTrucksTripsByDayAndByMonth()
        TestDatabase.Use()
        Dim reg As String = Unique("GR ")
        Dim truck As Integer = TestData.Insert("INSERT INTO log_companyvehicles (VehicleReg, VehicleType) VALUES (@p0, 'TRUCK')", reg)
        ' The one truck has 3 trips today and 2 yesterday.
        TestData.Insert("INSERT INTO TruckTrips (TruckID, Trips, TripDate, TripStatus) VALUES (@p0, 3, CURDATE(), 'WORKING'), (@p0, 2, CURDATE() - INTERVAL 1 DAY, 'WORKING')", truck)
        Using f As New FreightUI.UIDayTruckTrips1
            Answering(Sub() f.Show())
            ' Both date pickers start at yesterday, so both seeded days fall in the daily and the
            ' monthly periods.
            Ctl(Of DateTimePicker)(f, "dtpfrom").Value = Date.Today.AddDays(-1)
            Ctl(Of DateTimePicker)(f, "dtpMonthDateFrom").Value = Date.Today.AddDays(-1)
            Click(f, "btnRefresh")
            ' The navigator is reached late-bound and switched to its second page before the month
            ' refresh.
            CType(Ctl(Of Control)(f, "KryptonNavigator1"), Object).SelectedIndex = 1
            Click(f, "btnMonthTrip")
            ' Ordered newest first, the truck's daily rows read 3 then 2.
            Assert.Equal({"3", "2"}, Table(f, "dsTracking", "dtTruckTrip").Where(Function(r) CStr(r("carnumber")) = reg).OrderByDescending(Function(r) r("TripDate")).Select(Function(r) CStr(r("Trips"))).ToArray())
            ' On the first of a month, yesterday falls in the previous month, which gives two
            ' monthly rows of 3 and 2. On any other day the two days share one row.
            Assert.Equal(If(Date.Today.Day = 1, 2, 1), Table(f, "dsTracking", "dtTruckMonthTrip").Count(Function(r) CStr(r("carnumber")) = reg))
            ' Either way, the truck's monthly trips add up to 3 + 2 = 5.
            Assert.Equal(5, Table(f, "dsTracking", "dtTruckMonthTrip").Where(Function(r) CStr(r("carnumber")) = reg).Sum(Function(r) CInt(r("Trips"))))
        End Using
    End Sub

    <Fact>
    Public Sub UIDriverAllowance_ShowsTheAllowancePaidOnAnInterchangedContainer()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim driver As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'ADJEI')", "YAW" & tag)
        ' The waybill repeats the container number of the expense below and the driver's first
        ' name, and the report rows are looked up by these.
        TestData.Insert("INSERT INTO interchangewaybills (interchange, interchangeDate, Containers, DriverName, Destination, TruckNumber) VALUES (@p0, CURDATE(), @p1, @p2, 'KUMASI', 'GT 77')", "IC" & tag, "TGHU" & tag, "YAW" & tag)
        TestData.Insert("INSERT INTO expensestransactions (expenseamount, expensedate, recipientid, ContainerNumber) VALUES (150, NOW(), @p0, @p1)", driver, "TGHU" & tag)
        Using f As New FreightUI.UIDriverAllowance
            Answering(Sub() f.Show())
            Dim paid As DataRow = Table(f, "dsNorrarix", "dtDriverAllowance").Single(Function(r) CStr(r("containernumber")) = "TGHU" & tag)
            ' The paid row must carry the waybill's interchange, the 150 paid shown without
            ' decimals, and the truck number.
            Assert.Equal({"IC" & tag, "150", "GT 77"}, {CStr(paid("Interchange")), CDec(paid("expenseamount")).ToString("0"), CStr(paid("carnumber"))})
            Dim asked As DataRow = Table(f, "dsNorrarix", "dtDriverAllowanceRequests").Single(Function(r) CStr(r("Interchange")) = "IC" & tag)
            Assert.Equal("150", CDec(asked("expenseamount")).ToString("0"))
            Dim summary As DataRow = Table(f, "dsReports", "dtInterchangeSummary").Single(Function(r) CStr(r("EmployeeName")) = "YAW" & tag)
            ' The summary must count one interchange for the driver, with 150 spent.
            Assert.Equal({1, 150D}, {CInt(summary("Interchanges")), CDec(summary("ExpenseAmount"))})
        End Using
    End Sub

    ''' <summary>
    ''' Unlike the other test file's Scalar, this one returns an Integer and turns no row or NULL
    ''' into 0. It also runs CALLs whose result is ignored.
    ''' </summary>
    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Integer
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim v As Object = cmd.ExecuteScalar()
                Return If(v Is Nothing OrElse v Is DBNull.Value, 0, CInt(v))
            End Using
        End Using
    End Function

    Private Shared Sub Raise(c As Control, onEvent As String, args As EventArgs)
        ' A protected On… method is invoked by name as a user action would trigger it. DoEvents
        ' then processes any messages the handler posted.
        c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {args})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub UICreateTransportInvoice_InvoicesATripThatIsPaidAndListed()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim client As String = "NESTLE " & tag
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Dim dest As Integer = TestData.Insert("INSERT INTO transportdestination (transportdestination) VALUES (@p0)", "TAKORADI " & tag)
        ' The trip is 2 at 400, stored with an amount of 800, the figure the invoice list must
        ' show.
        TestData.Insert("INSERT INTO logbook (logDate, ClientID, Billoflading, logDestLocationID, Qty, Rate, Amount) VALUES (CURDATE(), @p0, @p1, @p2, 2, 400, 800)", cl, "WB" & tag, dest)
        ' A currency row is added only when the table is empty, so the first currency id can serve
        ' as the local currency below.
        TestData.Insert("INSERT INTO currency (currencyname) SELECT 'GHS' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM currency)")
        Dim local As Integer = Scalar("SELECT currencyid FROM currency LIMIT 1")
        ' Each array holds an account name, a group and a number passed as the procedure's first
        ' argument. Scalar's return value is not used.
        For Each a In {({"Accounts Receivable " & tag, "Assets", 0}), ({"Cash " & tag, "Assets", 1}), ({"Haulage Income " & tag, "Income", 5})}
            Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), local)
        Next
        ' The charge is linked, through a join, to the income account's id and its account item,
        ' both found by the account's name.
        TestData.Insert("INSERT INTO charges (chargename, chargetype, accountID, accountItemID, Billable) SELECT @p0, 'c', a.accountid, ai.accountItemId, 1 FROM accounts a JOIN accountitems ai ON ai.accountid = a.accountid WHERE a.accountName = @p1", "HAULAGE " & tag, "Haulage Income " & tag)
        Using f As New FreightUI.UICreateTransportInvoice
            Answering(Sub() f.Show())
            Pick(f, "cboSearchClient", client)
            ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the event
            ' is raised directly to load the client's trips.
            Raise(Ctl(Of ComboBox)(f, "cboSearchClient"), "OnSelectionChangeCommitted", EventArgs.Empty)
            Dim trip As ListViewItem = Assert.Single(Rows(f, "lvLogs1"))
            trip.Selected = True
            ' Selecting the single trip and raising OnClick loads it before the invoice link is
            ' followed. The link must fill an invoice number.
            Raise(Ctl(Of ListView)(f, "lvLogs1"), "OnClick", EventArgs.Empty)
            Answering(Sub() Raise(Ctl(Of LinkLabel)(f, "lnkCreateInvoice"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)))
            Assert.NotEqual("", Ctl(Of Control)(f, "txtInvoiceNumber").Text)
            trip.Checked = True
            ' btnAdd starts a line and, once the charge is picked, adds it. The final save must
            ' show no message.
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", "HAULAGE " & tag)
            Click(f, "btnAdd")
            Assert.Empty(Answering(Sub() Click(f, "btnFinalOK")))
        End Using
        Using f As New FreightUI.UIInvoiceListTransport
            Answering(Sub() f.Show())
            ' The client name may sit in the item text or in any subitem, so both are searched.
            ' The amount may appear with or without decimals.
            Dim row As ListViewItem = Rows(f, "lvInvoices").Single(Function(i) i.Text.Contains(client) OrElse i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(x) x.Text = client))
            Assert.Contains(row.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(x) x.Text = "800" OrElse x.Text = "800.00")
        End Using
        Using f As New FreightUI.UIClientTransportPayment
            Answering(Sub() f.Show())
            Pick(f, "cboClient", client)
            Raise(Ctl(Of ComboBox)(f, "cboClient"), "OnSelectionChangeCommitted", EventArgs.Empty)
            Pick(f, "cboCashTransfer", "Assets : Cash " & tag & " : Cash")
            Pick(f, "cboCreditAccount", "Assets : Accounts Receivable " & tag)
            Ctl(Of Control)(f, "txtAmountPaid").Text = "500"
            ' The payment of 500 goes between the picked cash and receivable accounts, and
            ' yes:=True is passed to Answering.
            Answering(Sub() Click(f, "btnAdd"), yes:=True)
        End Using
        Using f As New FreightUI.UITransportPaymentList
            Answering(Sub() f.Show())
            Dim paid As Object = Ctl(Of Control)(f, "lvPayList")
            ' The payment list must hold a 500 payment whose invoice's log book has this trip's
            ' bill of lading.
            Assert.Contains(CType(paid.Objects, IEnumerable).Cast(Of clientpaymentmade)(), Function(p) p.amountpaid = 500 AndAlso p.invoice.LogBook.Billoflading = "WB" & tag)
        End Using
    End Sub

    ' A new client's trip of 810 (2 x 405), invoiced on the shown Transport Invoice screen as far as its lines; gives the
    ' trip's id.
    Private Shared Function TripInvoiced(f As Form, tag As String) As Integer
        ' The caller must pass a form not yet shown, since the form is shown here, and then adds
        ' lines and may save. The value returned is the logbook id of the 2 x 405 trip.
        Dim client As String = "COCOBOD " & tag
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Dim dest As Integer = TestData.Insert("INSERT INTO transportdestination (transportdestination) VALUES (@p0)", "KUMASI " & tag)
        Dim trip As Integer = TestData.Insert("INSERT INTO logbook (logDate, ClientID, Billoflading, logDestLocationID, Qty, Rate, Amount) VALUES (CURDATE(), @p0, @p1, @p2, 2, 405, 810)", cl, "WL" & tag, dest)
        Answering(Sub() f.Show())
        Pick(f, "cboSearchClient", client)
        Raise(Ctl(Of ComboBox)(f, "cboSearchClient"), "OnSelectionChangeCommitted", EventArgs.Empty)
        Dim row As ListViewItem = Assert.Single(Rows(f, "lvLogs1"))
        row.Selected = True
        Raise(Ctl(Of ListView)(f, "lvLogs1"), "OnClick", EventArgs.Empty)
        Answering(Sub() Raise(Ctl(Of LinkLabel)(f, "lnkCreateInvoice"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)))
        row.Checked = True
        Return trip
    End Function

    ' A trip of 810 billed with a charge whose tax table holds a 2.5% levy: the line and the invoice carry the levy of
    ' 20.25 with its cents, and the total is 830.25.
    <Fact>
    Public Sub UICreateTransportInvoice_KeepsTheCentsOfALevy()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        ' Charges without tax use tax table 1, so the levy table must be another one.
        TestData.Insert("INSERT IGNORE INTO taxtables (TaxTableID, TaxTableName) VALUES (1, 'NO TAX')")
        ' The levy table holds one entry of 0.025, flagged as a levy.
        Dim levy As Integer = TestData.Insert("INSERT INTO taxtables (TaxTableName) VALUES (@p0)", "LEVY " & tag)
        TestData.Insert("INSERT INTO taxTableEntrys (taxName, taxValue, taxTableID, Levy) VALUES ('NHIL', 0.025, @p0, 1)", levy)
        ' The charge is taxable under the levy table.
        TestData.Insert("INSERT INTO charges (chargename, chargetype, taxable, TaxtableID, Billable) VALUES (@p0, 'c', 1, @p1, 1)", "CARTAGE " & tag, levy)
        Using f As New FreightUI.UICreateTransportInvoice
            TripInvoiced(f, tag)
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", "CARTAGE " & tag)
            Click(f, "btnAdd")
            Dim line As ListViewItem = Assert.Single(Rows(f, "lvResults"))
            ' 810 x 0.025 = 20.25, so subitems 3, 4 and 6 read amount 810, levy 20.25 and total
            ' 830.25.
            Assert.Equal({810D, 20.25D, 830.25D}, {CDec(line.SubItems(3).Text), CDec(line.SubItems(4).Text), CDec(line.SubItems(6).Text)})
            ' The invoice's levy and total boxes must carry the same cents.
            Assert.Equal({20.25D, 830.25D}, {"txtLevy", "txtTotalInvoiceAmount"}.Select(Function(c) CDec(Ctl(Of Control)(f, c).Text)))
        End Using
    End Sub

    ' A line clicked, edited to another charge and updated keeps its amount of 810 under the new charge.
    <Fact>
    Public Sub UICreateTransportInvoice_ALineEditedToAnotherChargeKeepsItsAmount()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        TestData.Insert("INSERT INTO charges (chargename, chargetype, Billable) VALUES (@p0, 'c', 1), (@p1, 'c', 1)", "HAULAGE " & tag, "LOADING " & tag)
        Using f As New FreightUI.UICreateTransportInvoice
            TripInvoiced(f, tag)
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", "HAULAGE " & tag)
            Click(f, "btnAdd")
            ' Selecting the one line and raising OnClick loads it, so the next btnAdd clicks edit
            ' it rather than add a second line.
            Assert.Single(Rows(f, "lvResults")).Selected = True
            Raise(Ctl(Of ListView)(f, "lvResults"), "OnClick", EventArgs.Empty)
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", "LOADING " & tag)
            Click(f, "btnAdd")
            Dim line As ListViewItem = Assert.Single(Rows(f, "lvResults"))
            ' The line text holds the charge name before a '|'. One line left, with amount and
            ' total of 810, shows the edit replaced the line.
            Assert.Equal({"LOADING " & tag, "810", "810"}, {line.Text.Split("|"c)(0).Trim(), CDec(line.SubItems(3).Text).ToString("0"), CDec(line.SubItems(6).Text).ToString("0")})
            Assert.Equal(810D, CDec(Ctl(Of Control)(f, "txtTotalInvoiceAmount").Text))
        End Using
    End Sub

    ' A line picked with the Down key in the invoice's lines list, then the invoice saved: the invoice stays on its trip
    ' and the line keeps its charge, quantity and rate.
    <Fact>
    Public Sub UICreateTransportInvoice_ALinePickedByArrowKeyLeavesTheInvoiceOnItsTrip()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim charge As Integer = TestData.Insert("INSERT INTO charges (chargename, chargetype, Billable) VALUES (@p0, 'c', 1)", "HAULAGE " & tag)
        Using f As New FreightUI.UICreateTransportInvoice
            Dim trip As Integer = TripInvoiced(f, tag)
            Click(f, "btnAdd")
            Pick(f, "cboChargeDescription", "HAULAGE " & tag)
            Click(f, "btnAdd")
            Dim lv As ListView = Ctl(Of ListView)(f, "lvResults")
            Assert.Single(Rows(f, "lvResults")).Selected = True
            ' The Down key is raised through OnKeyUp with the line selected, as the lines list
            ' would receive it.
            Raise(lv, "OnKeyUp", New KeyEventArgs(Keys.Down))
            ' btnAdd is clicked twice with the charge unchanged, so the line is saved as picked.
            Click(f, "btnAdd")
            Click(f, "btnAdd")
            Assert.Empty(Answering(Sub() Click(f, "btnFinalOK")))
            ' Exactly one detail row of the saved invoice, found by its number, must sit on the
            ' trip id with the charge, quantity 2, rate 405 and amount 810.
            Assert.Equal(1, Scalar("SELECT COUNT(*) FROM clientinvoices i JOIN clientinvoicedetails d ON d.invoiceid = i.clientinvoiceid WHERE i.invoicenumber = @p0 AND i.logID = @p1 AND d.chargeid = @p2 AND d.Qty = 2 AND d.ChargeRate = 405 AND d.chargeamount = 810", Ctl(Of Control)(f, "txtInvoiceNumber").Text, trip, charge))
        End Using
    End Sub

    ' An export BL of a new client with one 40FT container (entered under Add Export AWB/BL) and a shipyard; gives the tag.
    Private Shared Function ExportBL(tag As String, client As String) As Integer
        ' Seeds the client, an export ocean master with its house BL row, and a shipyard named
        ' after the tag. The value returned is the oceanmasters id, which callers pass to
        ' container inserts and forms.
        Dim c As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, Direction, ContainerMix) VALUES (CURDATE(), @p0, 'Export', '1 X 40FT')", "EX" & tag)
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", m, c, "EX" & tag)
        TestData.Insert("INSERT INTO companyyards (yardname, ShipYard) VALUES (@p0, 1)", "PIER " & tag)
        Return m
    End Function

    ' Brings forward the page of the navigator (as a click on its tab does).
    Private Shared Sub Page(f As Form, navigator As String, index As Integer)
        ' The navigator is reached late-bound, and DoEvents lets the page change's handlers run
        ' before the next step.
        CType(Ctl(Of Control)(f, navigator), Object).SelectedIndex = index
        Application.DoEvents()
    End Sub

    ' Selects (or checks) the row of the container in an ObjectListView and clicks it, letting its background load finish.
    Private Shared Function PickContainer(f As Form, list As String, container As String, Optional check As Boolean = False) As Boolean
        ' Settling must report nothing before the list is read and again after the click, so a
        ' background load neither hides the row nor surfaces an error.
        Assert.Empty(Settling())
        Dim lv As Object = Ctl(Of Control)(f, list)
        ' The row is matched through package, BL and ocean master down to the container number.
        ' Returning False lets callers assert that a container has left a list.
        Dim row As Object = CType(lv.Objects, IEnumerable).Cast(Of package)().FirstOrDefault(Function(p) p.norrarix.oceanmaster.ShipmentContainer.containerNumber = container)
        If row Is Nothing Then Return False
        ' The row is checked before it is selected, for lists whose update acts on checked rows.
        If check Then lv.CheckObject(row)
        lv.SelectedObject = row
        Raise(CType(lv, Control), "OnClick", EventArgs.Empty)
        Assert.Empty(Settling())
        Return True
    End Function

    <Fact>
    Public Sub UIExportContainerDetails_FollowsAContainerToTheTerminalShipsideAndShippedThatTheShipmentReportShows()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim m As Integer = ExportBL(tag, "SHEA " & tag)
        ' The container hangs off the seeded export ocean master, so the pending list can offer
        ' it.
        TestData.Insert("INSERT INTO shipmentcontainers (oceanmasterid, containerNumber, containertype) VALUES (@p0, @p1, '40FT')", m, "TCLU" & tag)
        Using f As New FreightUI.UIExportContainerDetails
            Answering(Sub() f.Show())
            Page(f, "krNavContainer", 1)
            Assert.True(PickContainer(f, "lvPending", "TCLU" & tag))
            Ctl(Of ComboBox)(f, "cboPendingStatus").Text = "AT GATE"
            Ctl(Of CheckBox)(f, "chkbxTransportToTerminal").Checked = True
            ' Marking the container at the gate and for transport to the terminal moves it out of
            ' pending, which the False below confirms.
            Click(f, "btnFHSAdd")
            Assert.Empty(Settling())
            Assert.False(PickContainer(f, "lvPending", "TCLU" & tag))
            Page(f, "krNavContainer", 2)
            ' The terminal list is reached by switching both krNavContainer and its inner
            ' navigator to their third page.
            Page(f, "KryptonNavigator2", 2)
            Assert.True(PickContainer(f, "lvTerminal", "TCLU" & tag))
            Ctl(Of ComboBox)(f, "cboTerminalContainerStatus").Text = "GATED IN"
            For Each box As String In {"chkbxGateOpened", "chkbxTerminalChargesPaid", "chkbxEvacuatedToShipside"}
                Ctl(Of CheckBox)(f, box).Checked = True
            Next
            Pick(f, "cboTerminal", "PIER " & tag)
            ' The terminal combo's commit event is raised because a coded selection does not raise
            ' it. That yard is what the shipyard report later shows.
            Raise(Ctl(Of ComboBox)(f, "cboTerminal"), "OnSelectionChangeCommitted", EventArgs.Empty)
            Ctl(Of ComboBox)(f, "cboPayments").Text = "THC"
            Ctl(Of Control)(f, "txtAmount").Text = "350"
            Click(f, "btnTerminalUpdate")
            Assert.Empty(Settling())
            Dim paid As Object = Ctl(Of Control)(f, "lvPaymentsMade")
            ' The payment list must hold one payment, its type and its amount without decimals,
            ' joined by a space.
            Assert.Equal("THC 350", String.Join(",", CType(paid.Objects, IEnumerable).Cast(Of exportpaymentmade)().Select(Function(p) p.payment & " " & p.Amount.ToString("0"))))
            Assert.False(PickContainer(f, "lvTerminal", "TCLU" & tag))
            Page(f, "krNavContainer", 3)
            ' The shipside list needs the row checked as well as selected before the update.
            Assert.True(PickContainer(f, "lvShipside", "TCLU" & tag, check:=True))
            Ctl(Of ComboBox)(f, "cboShipSideStatus").Text = "LOADED"
            Ctl(Of CheckBox)(f, "chkbxLoaded").Checked = True
            Ctl(Of CheckBox)(f, "chkbxVesselDeparture").Checked = True
            Click(f, "btnShpsideUpdate")
            Page(f, "krNavContainer", 4)
            ' After the shipside update, the shipped page is refreshed through its link. The
            ' container must then leave shipside and appear as shipped.
            Raise(Ctl(Of LinkLabel)(f, "lnkRefresh"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Assert.Empty(Settling())
            Assert.False(PickContainer(f, "lvShipside", "TCLU" & tag))
            Assert.True(PickContainer(f, "lvShipped", "TCLU" & tag))
        End Using
        Using f As New FreightUI.UIShipYardContainers
            Answering(Sub() f.Show())
            Assert.Equal("PIER " & tag, Rows(f, "lvResults").Single(Function(i) i.SubItems(1).Text = "TCLU" & tag).Text)
        End Using
        Using f As New FreightUI.UIExportPending
            Answering(Sub() f.Show())
            Click(f, "btnRefresh")
            Dim shipped As DataRow = Table(f, "dsNorrarix", "dtExportShipped").Single(Function(r) CStr(r("ContainerNumber")) = "TCLU" & tag)
            ' The pending report's shipped row carries the status, the payment with two decimals,
            ' and the container status.
            Assert.Equal({"SHIPPED", "THC 350.00", "LOADED"}, {CStr(shipped("exportStatus")), CStr(shipped("payments")), CStr(shipped("ContainerStatus"))})
        End Using
    End Sub

    ' A container of the log book job put in the shipyard (as the Booking List does).
    Private Shared Sub InShipyard(tag As String, container As String)
        ' The yard row comes from an INSERT … SELECT on the yard named after the tag. ExportBL
        ' must run first, or no yard row is written.
        Dim sc As Integer = TestData.Insert("INSERT INTO shipmentcontainers (containerNumber, containertype, containerStatus) VALUES (@p0, '40FT', 'EMPTY')", container)
        TestData.Insert("INSERT INTO yardcontainers (YardID, containerid, DateIn, ExpectedDateOut) SELECT yardID, @p0, CURDATE(), CURDATE() FROM companyyards WHERE yardname = @p1", sc, "PIER " & tag)
    End Sub

    <Fact>
    Public Sub UIShippingLineBooking_BooksShipyardContainersWithTheirPermitsThatAddToBLShipsOnTheExportBL()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim client As String = "OLAM " & tag
        ' ExportBL also seeds the shipyard in which InShipyard places the two containers.
        ExportBL(tag, client)
        Dim line As Integer = TestData.Insert("INSERT INTO shippinglines (shippinglinename, CarrierType) VALUES (@p0, 'Shipline')", "CMA " & tag)
        TestData.Insert("INSERT INTO vessels (vesselname, shippinglineid) VALUES (@p0, @p1)", "MV KOTA " & tag, line)
        InShipyard(tag, "CMAU1" & tag)
        InShipyard(tag, "CMAU2" & tag)
        Using f As New FreightUI.UIShippingLineBooking
            Answering(Sub() f.Show())
            Pick(f, "cboMainClient", client)
            Click(f, "btnAddShiplineBooking")
            Ctl(Of Control)(f, "txtBookingNo").Text = "BK" & tag
            Pick(f, "cboShippingline", "CMA " & tag)
            Pick(f, "cboVessel", "MV KOTA " & tag)
            Pick(f, "cboClient", client)
            ' The first btnAddShiplineBooking click started the booking. This click saves it once
            ' the number, line, vessel and client are set, and Confirming answers its OK.
            Confirming(Sub() Click(f, "btnAddShiplineBooking"))
            Rows(f, "lvBookingResults").Single(Function(i) i.SubItems(1).Text = "BK" & tag).Selected = True
            Raise(Ctl(Of ListView)(f, "lvBookingResults"), "OnClick", EventArgs.Empty)
            ' Only this run's yard containers, found by suffix, are checked for the booking.
            For Each i As ListViewItem In Rows(f, "lvYardContainers").Where(Function(r) r.SubItems(1).Text.EndsWith(tag))
                i.Checked = True
            Next
            Confirming(Sub() Click(f, "btnAddBookedContainer"))
            Dim booked As ListViewItem() = Rows(f, "lvBookedContainers")
            ' Each booked row joins subitems 2 and 3. After the permit link acts on the first,
            ' checked row, only that row's subitem 2 changes to YES.
            Assert.Equal({"NO BOOKED FOR SHIPMENT", "NO BOOKED FOR SHIPMENT"}, booked.Select(Function(i) i.SubItems(2).Text & " " & i.SubItems(3).Text).ToArray())
            booked(0).Checked = True
            Confirming(Sub() Raise(Ctl(Of LinkLabel)(f, "lnkContainerPermitTaken"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)))
            Assert.Equal({"YES", "NO"}, Rows(f, "lvBookedContainers").Select(Function(i) i.SubItems(2).Text).ToArray())
        End Using
        Using f As New FreightUI.UIShipYardContainers
            Answering(Sub() f.Show())
            ' Both containers must show the booking number in subitem 7 of the shipyard list.
            Assert.Equal({"BK" & tag, "BK" & tag}, Rows(f, "lvResults").Where(Function(i) i.SubItems(1).Text.EndsWith(tag)).Select(Function(i) i.SubItems(7).Text).ToArray())
            Rows(f, "lvResults").Single(Function(i) i.SubItems(1).Text = "CMAU1" & tag).Selected = True
            Raise(Ctl(Of ListView)(f, "lvResults"), "OnClick", EventArgs.Empty)
            Ctl(Of Control)(f, "txtBLNo").Text = "EX" & tag
            ' The BL link must show exactly one message whose text after its last colon reads
            ' Done.
            Assert.Equal({"Done"}, Answering(Sub() Raise(Ctl(Of LinkLabel)(f, "lnkBL"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))).Select(Function(t) t.Split(":"c).Last().Trim()).ToArray())
        End Using
        Using f As New FreightUI.UIExportContainerDetails
            Answering(Sub() f.Show())
            Page(f, "krNavContainer", 1)
            ' Both containers are expected as pending on the export BL, though only the first
            ' container's row was selected.
            Assert.True(PickContainer(f, "lvPending", "CMAU1" & tag))
            Assert.True(PickContainer(f, "lvPending", "CMAU2" & tag))
        End Using
    End Sub

    <Fact>
    Public Sub UIShipYardContainers_SavesTheLoadedContainersOfTheBookingPickedOnTheExportBL()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim m As Integer = ExportBL(tag, "WILMAR " & tag)
        InShipyard(tag, "SEGU" & tag)
        ' One command inserts the booking and, through LAST_INSERT_ID on the same connection, ties
        ' the yard container to it and marks it LOADED.
        TestData.Insert("INSERT INTO bookings (BookingNumber) VALUES (@p0); UPDATE yardcontainers yc JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid SET yc.BookID = LAST_INSERT_ID(), sc.containerStatus = 'LOADED' WHERE sc.containerNumber = @p1", "BK" & tag, "SEGU" & tag)
        ' The form is opened on the export BL's ocean master id, so the save puts the selected
        ' loaded container on that BL.
        Using f As New FreightUI.UIShipYardContainers(m, 0)
            Answering(Sub() f.Show())
            Rows(f, "lvResults").Single(Function(i) i.SubItems(1).Text = "SEGU" & tag).Selected = True
            Raise(Ctl(Of ListView)(f, "lvResults"), "OnClick", EventArgs.Empty)
            Confirming(Sub() Click(f, "btnSaveBLContainers"))
        End Using
        Using f As New FreightUI.UIExportContainerDetails
            Answering(Sub() f.Show())
            Page(f, "krNavContainer", 1)
            Assert.True(PickContainer(f, "lvPending", "SEGU" & tag))
        End Using
    End Sub

    <Fact>
    Public Sub UIClientTransportPayment_WithholdingTaxCountsAsPaidThatTheInvoiceListFindsAndShowsPending()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim client As String = "GOIL " & tag
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        TestData.Insert("INSERT INTO currency (currencyname) SELECT 'GHS' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM currency)")
        Dim local As Integer = Scalar("SELECT currencyid FROM currency LIMIT 1")
        For Each name As String In {"Accounts Receivable " & tag, "Withholding Tax " & tag}
            ' Both accounts are created under Assets by the addaccount procedure, in the local
            ' currency.
            Scalar("CALL addaccount(0, 'Assets', '', @p0, 0, @p1, '', '')", name, local)
        Next
        Dim inv As Integer = TestData.Insert("INSERT INTO clientinvoices (clientid, invoicenumber, invoicedate, invoiceamount, InvoiceType) VALUES (@p0, @p1, CURDATE(), 800, 'TRANSPORT')", cl, "TI" & tag)
        Using f As New FreightUI.UIClientTransportPayment
            Answering(Sub() f.Show())
            Pick(f, "cboClient", client)
            Raise(Ctl(Of ComboBox)(f, "cboClient"), "OnSelectionChangeCommitted", EventArgs.Empty)
            Pick(f, "cboCreditAccount", "Assets : Accounts Receivable " & tag)
            Pick(f, "cboWitholdingTaxAccount", "Assets : Withholding Tax " & tag)
            Ctl(Of Control)(f, "txtWHTAmount").Text = "40"
            ' The withholding-tax link records 40 against the 800 invoice, and yes:=True is passed
            ' to Answering.
            Answering(Sub() Raise(Ctl(Of LinkLabel)(f, "lnkWithholdingTax"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)), yes:=True)
        End Using
        ' Withholding Tax is debited to 40, and Accounts Receivable is credited to -40.
        Assert.Equal({40, -40}, {Scalar("SELECT accountBalance FROM accounts WHERE accountName = @p0", "Withholding Tax " & tag), Scalar("SELECT accountBalance FROM accounts WHERE accountName = @p0", "Accounts Receivable " & tag)})
        Using f As New FreightUI.UIInvoiceList
            Answering(Sub() f.Show())
            ' The invoice is searched by its number through the bill-of-lading box.
            Ctl(Of Control)(f, "txtMasterBillofLading").Text = "TI" & tag
            Click(f, "btnOK")
            Assert.Empty(Settling())
            Dim found As Object = Ctl(Of Control)(f, "lvInvoiceList")
            ' A payment of 40 leaves 800 - 40 = 760 due, and both figures are shown without
            ' decimals.
            Assert.Equal({"40 760"}, CType(found.Objects, IEnumerable).Cast(Of clientinvoice)().Select(Function(i) i.totalamountpaid.ToString("0") & " " & i.amoundue.ToString("0")).ToArray())
            Raise(Ctl(Of LinkLabel)(f, "lnkPendingInvoices"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Assert.Empty(Settling())
            ' With 760 still due, the pending list must include the invoice.
            Assert.Contains(CType(found.Objects, IEnumerable).Cast(Of clientinvoice)(), Function(i) i.invoicenumber = "TI" & tag)
        End Using
    End Sub

    ' A/c Payment (Clear all Invoices): the amount pays the client's open transport invoices in turn, each up to its due.
    <Fact>
    Public Sub UIClientTransportPayment_PaymentOnAccountPaysTheOpenInvoicesInTurn()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim client As String = "KASAPREKO " & tag
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        TestData.Insert("INSERT INTO currency (currencyname) SELECT 'GHS' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM currency)")
        Dim local As Integer = Scalar("SELECT currencyid FROM currency LIMIT 1")
        For Each a In {({"Accounts Receivable " & tag, 0}), ({"Cash " & tag, 1})}
            Scalar("CALL addaccount(@p0, 'Assets', '', @p1, 0, @p2, '', '')", a(1), a(0), local)
        Next
        ' The invoice ids are kept in insert order, 300 then 450.
        Dim invs As Integer() = {300, 450}.Select(Function(amt) TestData.Insert("INSERT INTO clientinvoices (clientid, invoicenumber, invoicedate, invoiceamount, InvoiceType) VALUES (@p0, @p1, CURDATE(), @p2, 'TRANSPORT')", cl, "TA" & amt & tag, amt)).ToArray()
        Using f As New FreightUI.UIClientTransportPayment
            Answering(Sub() f.Show())
            Pick(f, "cboClient", client)
            Raise(Ctl(Of ComboBox)(f, "cboClient"), "OnSelectionChangeCommitted", EventArgs.Empty)
            Assert.Equal(2, Rows(f, "lvInvoices").Length)
            Ctl(Of CheckBox)(f, "chkbxAccount").Checked = True
            Pick(f, "cboCashTransfer", "Assets : Cash " & tag & " : Cash")
            Pick(f, "cboCreditAccount", "Assets : Accounts Receivable " & tag)
            ' Paid on account, 600 clears the 300 invoice and puts the remaining 300 on the 450
            ' invoice, leaving 150 open.
            Ctl(Of Control)(f, "txtAmountPaid").Text = "600"
            Answering(Sub() Click(f, "btnAdd"), yes:=True)
            ' Only the 450 invoice remains open in the list.
            Assert.Equal({"TA450" & tag}, Rows(f, "lvInvoices").Select(Function(i) i.Text).ToArray())
        End Using
        ' Each of the two invoices must show 300 paid.
        Assert.Equal({300, 300}, invs.Select(Function(i) Scalar("SELECT totalamountpaid FROM clientinvoices WHERE clientinvoiceid = @p0", i)).ToArray())
    End Sub

    <Fact>
    Public Sub UIVehicleSales_ShowsATrucksSalesAndExpensesOfThePeriod()
        TestDatabase.Use()
        Dim reg As String = Unique("GW ")
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "UNILEVER " & reg)
        TestData.Insert("INSERT INTO logbook (logDate, ClientID, Billoflading) VALUES (CURDATE(), @p0, @p1)", cl, "WB" & reg)
        TestData.Insert("INSERT INTO sales (saledate, saleamount, BillofLading, vehiclenumber, paymode) VALUES (CURDATE(), 900, @p0, @p1, 'Cash')", "WB" & reg, reg)
        Dim fuel As Integer = TestData.Insert("INSERT INTO charges (chargename) VALUES (@p0)", "FUEL " & reg)
        ' Two fuel expenses of 120 and 80 are booked on the truck, under the sale's bill of lading
        ' and client.
        TestData.Insert("INSERT INTO expensestransactions (chargeid, expenseamount, expensedate, carnumber, BillofLading, TransCustomerid) VALUES (@p0, 120, NOW(), @p1, @p2, @p3), (@p0, 80, NOW(), @p1, @p2, @p3)", fuel, reg, "WB" & reg, cl)
        Using f As New FreightUI.UIVehicleSales
            Answering(Sub() f.Show())
            ' The car number is typed as text rather than picked from the list.
            Ctl(Of ComboBox)(f, "cboCarNumber").Text = reg
            Click(f, "btnReport")
            Dim sale As DataRow = Assert.Single(Table(f, "dsReports", "dtTransportSales"))
            Assert.Equal({"UNILEVER " & reg, "900"}, {CStr(sale("clientname")), CDec(sale("saleamount")).ToString("0")})
            Assert.Equal("UNILEVER " & reg, CStr(Assert.Single(Table(f, "dsReports", "dtCustomerSales"))("clientname")))
            Assert.Equal(2, Table(f, "dsReports", "dtVehicleExpenses").Length)
            Assert.Equal(2, Table(f, "dsReports", "dtCustomerExpenses").Length)
            Dim summary As DataRow = Assert.Single(Table(f, "dsReports", "dtVehicleExpenseSummary"))
            ' The summary groups the two expenses into one row of 120 + 80 = 200.
            Assert.Equal({"FUEL " & reg, "200"}, {CStr(summary("expensedescription")), CDec(summary("expenseamount")).ToString("0")})
        End Using
    End Sub

    ' Editing a listed container's seal keeps its container type.
    <Fact>
    Public Sub UITransportContainers_UpdatingTheSealKeepsTheContainerType()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "PZ " & tag)
        Dim log As Integer = TestData.Insert("INSERT INTO logbook (logDate, ClientID, Billoflading) VALUES (CURDATE(), @p0, @p1)", client, "BX" & tag)
        ' The container is seeded on the log with type 40FT and seal NA, and its id is kept for
        ' the check below.
        Dim box As Integer = TestData.Insert("INSERT INTO shipmentcontainers (LogID, oceanmasterid, containerNumber, containertype, sealNumber) VALUES (@p0, 0, @p1, '40FT', 'NA')", log, "TCKU" & tag)
        Using f As New FreightUI.UITransportContainers(0, "BX" & tag, client, log)
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtSealNumber").Text = "SL" & tag
            ' The seal is edited in the form and saved, and no message is expected.
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
        End Using
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            ' Read straight from the table, the type must still be 40FT beside the new seal.
            Assert.Equal("40FT SL" & tag, CStr(New MySql.Data.MySqlClient.MySqlCommand("SELECT CONCAT(containertype, ' ', sealNumber) FROM shipmentcontainers WHERE shipmentcontainerid = " & box, c).ExecuteScalar()))
        End Using
    End Sub
End Class
