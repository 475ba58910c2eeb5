' Seeds clients, departments and ocean masters with their houses straight into the test database,
' then opens each shipping report screen, sets its inputs the way a user would and reads back the
' DataTables the screen filled, found by reflection on its DataSet property. The shared Unique
' counter gives each seeded name and BL number a value no earlier call in the run has used. Rows
' filters report tables down to those values, so rows left by other tests or runs do not change
' the results. BL is the common seeding step: tests call it before opening a screen, and later
' UPDATEs adjust the master it made.
Imports System.Reflection
' SHIPPING REPORTS tab: reports by client, by department, by dates and a letter show the BLs entered.
Public Class ShippingReportTests

    ''' <summary>
    ''' Last value handed out by Unique; being Shared, it carries over between tests of one run and
    ''' keeps values rising even when two calls fall in the same millisecond.
    ''' </summary>
    Private Shared last As Long

    ''' <summary>
    ''' Takes the clock's milliseconds modulo 10,000,000, which wraps about every 2.8 hours, or last
    ''' plus one when the clock has not moved past last, whichever is larger. Example: with last =
    ''' 4521000 and a clock reading of 4521000, the result is prefix &amp; 4521001.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        last = Math.Max(last + 1, (DateTime.Now.Ticks \ 10000) Mod 10000000)
        Return prefix & last
    End Function

    ' A client's BL: a master with its containers, tagged to a department, and the client's house on it,
    ' delivered on the given date where one is given; gives the master's BL number.
    Private Shared Function BL(client As Integer, dept As Integer, t20 As Integer, f40 As Integer, Optional delivered As Date? = Nothing) As String
        ' The client id is appended to the unique number, so BL4521001 for client 17 gives
        ' BL452100117; the house BL is this number with H added, which later tests use to find the
        ' house again.
        Dim number As String = Unique("BL") & client
        ' Every master gets the same fixed ETA and entry stamp, which the periods the tests pick
        ' enclose; a test that needs a master outside its period moves these columns with an
        ' UPDATE afterwards.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, Direction, JobType, DeptID, T20FT, F40FT, masterStamp) VALUES (@p0, '2026-03-10', 'Import', 'FULL CONTAINER', @p1, @p2, @p3, '2026-03-05')", number, dept, t20, f40)
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading, JobDescription) VALUES (@p0, @p1, @p2, 'GENERATORS')", master, client, number & "H")
        ' Only a delivered BL gets a trackingrelease row; the imports test relies on BLs without
        ' this row, or delivered outside the period, being left out of its cleared totals.
        If delivered.HasValue Then TestData.Insert("INSERT INTO trackingrelease (norrarixid, delivered, datedelivered) VALUES (@p0, 1, @p1)", house, delivered.Value)
        Return number
    End Function

    ''' <summary>
    ''' Looks the DataSet property up case-insensitively, so callers may write dsManagement or
    ''' DsManagement; a missing property leaves ds as Nothing and GetValue throws, while a missing
    ''' table name gives Nothing.
    ''' </summary>
    Private Shared Function Table(f As Form, dataset As String, name As String) As DataTable
        Dim ds As PropertyInfo = f.GetType().GetProperty(dataset, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        Return CType(ds.GetValue(f), DataSet).Tables(name)
    End Function

    ''' <summary>
    ''' Keeps only rows whose column text is one of the given values and sorts them by that text, so
    ''' assertions see this test's rows in a fixed order whatever else the shared tables hold and
    ''' however the report sorts them.
    ''' </summary>
    Private Shared Function Rows(t As DataTable, column As String, ParamArray values() As String) As DataRow()
        Return t.Rows.Cast(Of DataRow)().Where(Function(r) values.Contains(CStr(r(column)))).OrderBy(Function(r) CStr(r(column))).ToArray()
    End Function

    ''' <summary>
    ''' Sets both ends of a report period; the default picker names are those of the client report
    ''' screen, and other screens pass their own.
    ''' </summary>
    Private Shared Sub Period(f As Form, from As String, [to] As String, Optional fromName As String = "dtpCFromDate", Optional toName As String = "dtpCToDate")
        Ctl(Of DateTimePicker)(f, fromName).Value = CDate(from)
        Ctl(Of DateTimePicker)(f, toName).Value = CDate([to])
    End Sub

    ' Picks a date preset as a user does (the item, then the commit of the choice).
    Private Shared Sub Preset(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' FindStringExact gives -1 when the text is not offered, which clears the selection here
        ' instead of failing.
        c.SelectedIndex = c.FindStringExact(text)
        ' Setting SelectedIndex from code raises SelectedIndexChanged but not
        ' SelectionChangeCommitted, which WinForms raises only for a user's choice, so the
        ' protected OnSelectionChangeCommitted is invoked through reflection to run the screen's
        ' handler; the step must raise no message.
        Assert.Empty(Answering(Sub() c.GetType().GetMethod("OnSelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})))
    End Sub

    <Fact>
    Public Sub Imports_TotalsEachClientsContainersClearedInThePeriod()
        TestDatabase.Use()
        Dim a As String = Unique("ACME "), b As String = Unique("BOLT ")
        Dim ca As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", a)
        Dim cb As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", b)
        ' Client a's two delivered BLs give 1 twenty-foot and 1 + 2 = 3 forty-foot containers, and
        ' b's give 2 and 0; counting a forty-foot box as two units, a's total is 1 + 3×2 = 7 and
        ' b's is 2, the figures asserted below.
        BL(ca, 0, 1, 1, #3/20/2026#) : BL(ca, 0, 0, 2, #3/25/2026#) : BL(cb, 0, 2, 0, #3/21/2026#)
        ' Neither BL adds to b: the first is delivered after the period and the second is never
        ' delivered, so b stays at 2, 0, 2 and not 12.
        BL(cb, 0, 5, 0, #5/1/2026#) : BL(cb, 0, 5, 0)
        Using f As New FreightUI.UIContainersByClient
            Assert.Empty(Answering(Sub() f.Show()))
            Period(f, "2026-03-01", "2026-03-31")
            Assert.Empty(Answering(Sub() Click(f, "btnReport")))
            Settling()
            ' Filtering by the two unique client names leaves exactly their rows in name order, so
            ' a's row (ACME) comes before b's (BOLT) in the flattened list.
            Dim totals As DataRow() = Rows(Table(f, "dsManagement", "dtClearedByClientTotal"), "ClientName", a, b)
            Assert.Equal({a, "1", "3", "7", b, "2", "0", "2"},
                         totals.SelectMany(Function(r) {CStr(r("ClientName")), CStr(r("T20FT")), CStr(r("F40FT")), CStr(r("TUEs"))}).ToArray())
            Preset(f, "cboClientDate", "Next two months")
            ' Expected range of the preset: from the first of next month to the day before the
            ' first of the month after, so a run in month M gives the first of M+1 through the
            ' last day of M+2.
            Dim nextMonth As Date = New Date(Date.Today.Year, Date.Today.Month, 1).AddMonths(1)
            ' Only the date parts are compared, so the time of day the pickers carry does not
            ' matter.
            Assert.Equal({nextMonth, nextMonth.AddMonths(2).AddDays(-1)}, {Ctl(Of DateTimePicker)(f, "dtpCFromDate").Value.Date, Ctl(Of DateTimePicker)(f, "dtpCToDate").Value.Date})
        End Using
    End Sub

    <Fact>
    Public Sub DepartmentBLTotals_ListsTheBLsTheDepartmentEnteredAndTotalsTheirClients()
        TestDatabase.Use()
        ' A new department per run, so choosing it by exact name below cannot hit a department
        ' left by an earlier run.
        Dim dept As String = Unique("CLEARING ")
        Dim deptId As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", dept)
        Dim a As String = Unique("CEMCO "), b As String = Unique("DANA ")
        Dim ca As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", a)
        Dim cb As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", b)
        ' Both BLs carry the new department's id: a's holds 2 twenty-foot (2 units) and b's 1
        ' forty-foot (2 units), hence the two 2s asserted below.
        Dim bl1 As String = BL(ca, deptId, 2, 0), bl2 As String = BL(cb, deptId, 0, 1)
        ' This BL has department 0, so it must stay out of the department's figures; if it
        ' counted, b's units would read 2 + 3 = 5.
        BL(cb, 0, 3, 0)
        Using f As New FreightUI.UIDepartmentBLTotalsMgt
            Assert.Empty(Answering(Sub() f.Show()))
            Dim c As ComboBox = Ctl(Of ComboBox)(f, "cboDept")
            c.SelectedIndex = c.FindStringExact(dept)
            Period(f, "2026-03-01", "2026-03-31")
            Assert.Empty(Answering(Sub() Click(f, "btnAllClients")))
            Dim bls As DataRow() = Rows(Table(f, "dsTracking", "dtBOELevel"), "BillOfLading", bl1, bl2)
            Assert.Equal({a, b}, bls.Select(Function(r) CStr(r("ClientName"))).OrderBy(Function(s) s).ToArray())
            ' The DsManagement spelling differs from other tests; Table's case-insensitive lookup
            ' accepts it.
            Dim clients As DataRow() = Rows(Table(f, "DsManagement", "dtClearedByClient"), "ClientName", a, b)
            Assert.Equal({"2", "2"}, clients.Select(Function(r) CStr(r("TUEs"))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub BLEntries_ListsTheBLsEnteredInThePeriod()
        TestDatabase.Use()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("ENTRY "))
        Dim inside As String = BL(client, 0, 1, 0)
        Dim later As String = BL(client, 0, 1, 0)
        ' Both BLs start with the same entry stamp; moving the second's stamp past the period
        ' leaves only the first for the screen, which Assert.Single checks among the two numbers.
        TestData.Insert("UPDATE oceanmasters SET masterStamp = '2026-06-01' WHERE BillOfLading = @p0", later)
        Using f As New FreightUI.UIBLEntrySummary
            Assert.Empty(Answering(Sub() f.Show()))
            ' This screen names its pickers dtpfrom and dtpto, so Period is given them.
            Period(f, "2026-03-01", "2026-03-31", "dtpfrom", "dtpto")
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            Dim found As DataRow = Assert.Single(Rows(Table(f, "dsFreight", "dtBLJobSummaryInitial"), "BillOfLading", inside, later))
            ' The house BL and description come from the house row BL made: the number plus H and
            ' the job description GENERATORS.
            Assert.Equal({inside & "H", "GENERATORS"}, {CStr(found("housebilloflading")), CStr(found("Description"))})
            Preset(f, "cboDate", "Last year to date")
            ' Last year to date is expected to run from the first day of last year to today's date
            ' one year back.
            Assert.Equal({New Date(Date.Today.Year - 1, 1, 1), Date.Today.AddYears(-1)}, {Ctl(Of DateTimePicker)(f, "dtpfrom").Value.Date, Ctl(Of DateTimePicker)(f, "dtpto").Value.Date})
        End Using
    End Sub

    <Fact>
    Public Sub SubmissionLetter_ShowsTheBLsVesselLineAndTerminal()
        TestDatabase.Use()
        Dim vessel As String = Unique("MSC ANNA ")
        Dim vesselId As Integer = TestData.Insert("INSERT INTO vessels (vesselname) VALUES (@p0)", vessel)
        Dim lineId As Integer = TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES ('MAERSK LINE')")
        Dim terminalId As Integer = TestData.Insert("INSERT INTO terminals (terminalname) VALUES ('MPS TERMINAL 3')")
        Dim number As String = BL(TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("LETTER ")), 0, 1, 0)
        ' BL leaves vessel, line, terminal and container empty, so they are set on the master
        ' here; the letter row must echo each of them.
        TestData.Insert("UPDATE oceanmasters SET VesselId = @p0, ShippingLineId = @p1, DischargeTerminalId = @p2, ContainerNumber = 'MSKU1234565' WHERE BillOfLading = @p3", vesselId, lineId, terminalId, number)
        Using f As New FreightUI.UISubmissionLetter1
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of Control)(f, "txtBillofLading").Text = number
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            ' Only the BL typed in is loaded, so the letter table must hold exactly one row.
            Dim letter As DataRow = Assert.Single(Table(f, "dsReports", "dtSubmissionLetter").Rows.Cast(Of DataRow)())
            Assert.Equal({number, vessel, "MAERSK LINE", "MPS TERMINAL 3", "MSKU1234565"},
                         {CStr(letter("billoflading")), CStr(letter("vesselname")), CStr(letter("shippinglinename")), CStr(letter("terminalname")), CStr(letter("containernumber"))})
        End Using
    End Sub

    ' The report's name as the viewer shows it above its data.
    Private Shared Function Shown(viewer As Control) As String
        ' Walks the viewer's one Panel to its first Label; Single throws if the viewer has no
        ' Panel or several, failing the test rather than reading another control's text.
        Return viewer.Controls.OfType(Of Panel)().Single().Controls.OfType(Of Label)().First().Text
    End Function

    <Fact>
    Public Sub ExportContainers_ClientSummaryShowsTheClientSummaryReport()
        TestDatabase.Use()
        Using f As New FreightUI.ExportContainers
            Assert.Empty(Answering(Sub() f.Show()))
            ' No period or data is set: only the report the viewer shows after btnReport is
            ' checked.
            Assert.Empty(Answering(Sub() Click(f, "btnReport")))
            Assert.Equal("rptImportClientSummary", Shown(Ctl(Of Control)(f, "ReportViewer1")))
        End Using
        ' The air shipment and staff reports' client summary pages are handed the same data sources.
        For Each other As Form In {New FreightUI.UIAirShipment, New FreightUI.UIAirShipmentList, New FreightUI.UIStaffUpdates}
            Using other
                ' The viewer is held as Object so LocalReport is resolved by late binding at run
                ' time; these forms are only constructed, never shown, so the resource name is
                ' read as construction left it.
                Dim viewer As Object = Ctl(Of Control)(other, "ReportViewer1")
                Assert.Equal("FreightUI.rptImportClientSummary.rdlc", viewer.LocalReport.ReportEmbeddedResource)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ConsolSummary_ClientTotalsAreEachClientsConsolidations()
        TestDatabase.Use()
        Dim a As String = Unique("CONSO ")
        Dim ca As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", a)
        Dim first As String = BL(ca, 0, 1, 1), second As String = BL(ca, 0, 2, 0)
        ' Both BLs become consolidations, so this client's one row sums them: 1 + 2 = 3
        ' twenty-foot, 1 forty-foot, and 3 + 1×2 = 5 units.
        TestData.Insert("UPDATE oceanmasters SET JobType = 'CONSOLIDATION' WHERE BillOfLading IN (@p0, @p1)", first, second)
        Using f As New FreightUI.UIConsolSummary
            Assert.Empty(Answering(Sub() f.Show()))
            Period(f, "2026-03-01", "2026-03-31")
            Assert.Empty(Answering(Sub() Click(f, "btnReport")))
            ' The predicate form of Assert.Single finds the row for this client and fails if the
            ' client is missing or listed twice.
            Dim total As DataRow = Assert.Single(Table(f, "dsManagement", "dtClearedByClientTotal").Rows.Cast(Of DataRow)(), Function(r) r("ClientName").ToString() = a)
            Assert.Equal({"3", "1", "5"}, {CStr(total("T20FT")), CStr(total("F40FT")), CStr(total("TUEs"))})
            Assert.Equal("rptImportClientSummary", Shown(Ctl(Of Control)(f, "ReportViewer1")))
        End Using
    End Sub

    <Fact>
    Public Sub ExpensesManagement_ShowsOnlyTheContainerLastAskedFor()
        TestDatabase.Use()
        ' Adds a currency through MySQL's DUAL only when the table is empty, so the screen has at
        ' least one to list without a duplicate on later runs.
        TestData.Insert("INSERT INTO currency (currencyname) SELECT 'GHS' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM currency)")
        Dim first As String = Unique("MSKU"), second As String = Unique("TGHU")
        Using f As New FreightUI.UIExpensesManagement
            Assert.Empty(Answering(Sub() f.Show()))
            ' Two searches run in turn; afterwards the table must hold only the second container,
            ' so a refresh has to replace earlier rows rather than add to them.
            For Each container As String In {first, second}
                Ctl(Of TextBox)(f, "txtContainer").Text = container
                Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            Next
            Assert.Equal({second}, Table(f, "dsOtherExpenses", "dtManageExpenses").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("containernumber"))))
            ' The screen's currency table is compared with a live COUNT, so it must hold every
            ' currency row, including those earlier runs added.
            Assert.Equal(ValueOf("SELECT COUNT(*) FROM currency"), Table(f, "dsFreight", "dtCurrency").Rows.Count)
        End Using
    End Sub

    ' A number read from the program's tables (TestData.Insert gives the first value of the first result).
    Private Shared Function ValueOf(sql As String, ParamArray values() As Object) As Integer
        ' The result comes back as Integer, so queries passed here must give a whole number that
        ' fits.
        Return TestData.Insert(sql, values)
    End Function

    Private Shared Sub PrintFrom(viewer As Control)
        ' Presses the Print item of the viewer's toolbar as a user would; Single fails if the
        ' viewer has no ToolStrip or several, or the Print item is missing or doubled.
        viewer.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "Print").PerformClick()
    End Sub

    <Fact>
    Public Sub ReExportReport_ShowsAnExportOfTheBLWithItsDriverAndTheBLsTotal()
        TestDatabase.Use()
        Dim client As String = Unique("REX ")
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Dim number As String = BL(clientId, 0, 1, 0)
        ' The INSERT reads norrarixid through a SELECT on the house BL, so the package belongs to
        ' that house though only the BL number is known; it holds 10 pallets.
        Dim pkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, packagetype, NoOfPkgs) SELECT norrarixid, @p0, 'TYRES', 'PALLETS', 10 FROM norrarix WHERE HouseBillOfLading = @p1", clientId, number & "H")
        ' Two exports of the package, 4 under declaration D plus the number and 3 under E plus the
        ' number.
        Dim first As Integer = TestData.Insert("INSERT INTO pkgexports (packageid, quantity, declarationnumber, destination) VALUES (@p0, 4, @p1, 'MALI')", pkg, "D" & number)
        TestData.Insert("INSERT INTO pkgexports (packageid, quantity, declarationnumber, destination) VALUES (@p0, 3, @p1, 'NIGER')", pkg, "E" & number)
        ' The inner insert runs first, creating the vehicle-name row whose id the vehicle row
        ' takes.
        TestData.Insert("INSERT INTO exportvehicles (vehicleNumber, chasis, vehiclenameID) VALUES (@p0, 'CH1', @p1)", "GT" & number, TestData.Insert("INSERT INTO vehiclenames (vehiclename) VALUES ('ARTICULATOR')"))
        ' Only the first export (4 packages) gets a driver, so the driver table below holds one
        ' row with declaration D plus the number.
        TestData.Insert("INSERT INTO wh_pkgexportdrivers (exportid, drivername, vehiclenumber, quantity) VALUES (@p0, 'KOFI', @p1, 4)", first, "GT" & number)
        Using f As New FreightUI.UIReExportRpt
            Assert.Empty(Answering(Sub() f.Show()))
            Dim box As TextBox = Ctl(Of TextBox)(f, "txtBOL")
            box.Text = number
            ' Control.OnKeyUp is protected, so an Enter key-up is sent through reflection;
            ' cboExport is then expected to list the BL's exports.
            GetType(Control).GetMethod("OnKeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.Enter)})
            Dim exports As ComboBox = Ctl(Of ComboBox)(f, "cboExport")
            ' Each export is shown as declaration - quantity - destination, in the order the
            ' exports were made.
            Assert.Equal({"D" & number & " - 4 - MALI", "E" & number & " - 3 - NIGER"}, exports.Items.Cast(Of LansaVex.pkgExport)().Select(Function(x) x.ExportCombo))
            ' Index 0 is the D export of 4; choosing it must raise no message.
            Assert.Empty(Answering(Sub() exports.SelectedIndex = 0))
            Dim export As DataRow = Assert.Single(Table(f, "dsOtherExpenses", "dtPackagesExport").Rows.Cast(Of DataRow)())
            Assert.Equal({client, "TYRES", "4", number}, {CStr(export("clientname")), CStr(export("description")), CStr(export("quantity")), CStr(export("billoflading"))})
            Dim driver As DataRow = Assert.Single(Table(f, "dsReports", "dtExportDrivers").Rows.Cast(Of DataRow)())
            Assert.Equal({"KOFI", "ARTICULATOR", "D" & number}, {CStr(driver("drivername")), CStr(driver("vehicleTypeName")), CStr(driver("declarationnumber"))})
            ' The total covers every export of the BL, not only the chosen one: 4 + 3 = 7.
            Assert.Equal(7D, CDec(Table(f, "dsReports", "dtTotalExports").Rows(0)("TotalQuantity")))
        End Using
    End Sub

    <Fact>
    Public Sub SaturdayJobs_ListsTheBLsSetForTheComingSaturdayUntilTakenOff()
        TestDatabase.Use()
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("SAT "))
        Dim numbers As String() = {BL(clientId, 0, 1, 0), BL(clientId, 0, 0, 1), BL(clientId, 0, 2, 0)}
        ' Builds a fresh exam object each time from the house id found by the BL number plus H.
        Dim exam = Function(n As String) New LansaVex.trackingRelExam(New LansaVex.norrarix(ValueOf("SELECT norrarixid FROM norrarix WHERE HouseBillOfLading = @p0", n & "H")))
        ' 6 − DayOfWeek reaches the coming Saturday, with Sunday as 0: a Wednesday (3) adds 3
        ' days, and a Saturday adds 0, giving today.
        Assert.True(exam(numbers(0)).SetForSaturday(Today.AddDays(6 - Today.DayOfWeek)))
        Assert.True(exam(numbers(1)).SetForSaturday(Today.AddDays(6 - Today.DayOfWeek)))
        ' The second BL is set and then taken off, so it must not be listed.
        Assert.True(exam(numbers(1)).RemoveFromSaturday())
        ' −1 − DayOfWeek reaches the Saturday already past: a Wednesday subtracts 4 days and a
        ' Sunday 1, so this BL is not on the coming Saturday.
        Assert.True(exam(numbers(2)).SetForSaturday(Today.AddDays(-1 - Today.DayOfWeek)))
        Assert.True(exam(numbers(0)).SelectBLSaturdayJob() > 0)
        Using f As New FreightUI.UISaturdayReports
            Assert.Empty(Answering(Sub() f.Show()))
            ' The array fills Rows' ParamArray, so all three numbers are searched and only the
            ' first is expected.
            Dim job As DataRow = Assert.Single(Rows(Table(f, "dsTracking", "dtSaturdayJobs"), "BillOfLading", numbers))
            Assert.Equal({numbers(0), "GENERATORS", "1"}, {CStr(job("BillOfLading")), CStr(job("Description")), CStr(job("T20FT"))})
        End Using
    End Sub

    <Fact>
    Public Sub TerminalDeliveryOrder_ListsTheHousesOfAContainerAndLogsItsPrint()
        TestDatabase.Use()
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("TDO "))
        Dim number As String = BL(clientId, 0, 1, 0), other As String = BL(clientId, 0, 1, 0)
        ' Each container number is C plus its own BL number, so the two containers differ and the
        ' search below matches only the first.
        TestData.Insert("UPDATE oceanmasters SET ContainerNumber = CONCAT('C', BillOfLading) WHERE BillOfLading IN (@p0, @p1)", number, other)
        Using f As New FreightUI.UIDelivryOrderTerminalLX300
            Assert.Empty(Answering(Sub() f.Show()))
            Ctl(Of TextBox)(f, "txtContainer").Text = "C" & number
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            Dim houses As ComboBox = Ctl(Of ComboBox)(f, "cboHseBL")
            ' The house list holds only the house on the searched container, not the other BL's
            ' house.
            Assert.Equal({number & "H"}, houses.Items.Cast(Of LansaVex.norrarix)().Select(Function(h) h.billoflading))
            houses.SelectedIndex = 0
            ' Setting SelectedIndex does not raise SelectionChangeCommitted, so the protected
            ' method is invoked for the chosen house before the delivery order is read.
            GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(houses, {EventArgs.Empty})
            Assert.Equal(number, CStr(Assert.Single(Table(f, "dsFreight", "dtDeliveryOrderTerminal").Rows.Cast(Of DataRow)())("billoflading")))
            PrintFrom(Ctl(Of Control)(f, "ReportViewer1"))
        End Using
        ' Checked after the form is disposed: pressing Print is expected to have written exactly
        ' one tracking event of that name for the house.
        Assert.Equal(1, ValueOf("SELECT COUNT(*) FROM norrarixtracking t JOIN norrarix n ON n.norrarixid = t.norrarixid WHERE n.HouseBillOfLading = @p0 AND t.eventname = 'TERMINAL DELIVERY ORDER PRINTED'", number & "H"))
    End Sub

    <Fact>
    Public Sub FreightInvoiceEtaSearch_ListsTheHousesArrivingThatDay()
        TestDatabase.Use()
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("ETA "))
        Dim numbers As String() = {BL(clientId, 0, 1, 0), BL(clientId, 0, 1, 0), BL(clientId, 0, 1, 0)}
        ' The third BL's ETA is moved a day later, so only the first two remain on the day picked
        ' below.
        TestData.Insert("UPDATE oceanmasters SET ETA = '2026-03-11' WHERE BillOfLading = @p0", numbers(2))
        Using f As New FreightUI.frmFreightInvoice
            Assert.Empty(Answering(Sub() f.Show()))
            Dim eta As DateTimePicker = Ctl(Of DateTimePicker)(f, "dtpETA")
            eta.Value = #3/10/2026#
            ' OnCloseUp is invoked as when the user closes the calendar drop-down; cboHseBL is
            ' then expected to list the houses arriving on the picked ETA.
            Assert.Empty(Answering(Sub() GetType(DateTimePicker).GetMethod("OnCloseUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(eta, {EventArgs.Empty})))
            Dim houses As String() = Ctl(Of ComboBox)(f, "cboHseBL").Items.Cast(Of LansaVex.norrarix)().Select(Function(h) h.billoflading).ToArray()
            ' Houses of other tests with the same ETA are dropped by matching this test's numbers;
            ' TrimEnd strips the added H, and the numbers themselves end in the client id's
            ' digits.
            Assert.Equal({numbers(0) & "H", numbers(1) & "H"}, houses.Where(Function(h) numbers.Contains(h.TrimEnd("H"c))).OrderBy(Function(h) h))
        End Using
    End Sub

End Class
