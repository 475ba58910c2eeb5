' Drives the freight screens end to end through Windows Forms. Each test starts with
' TestDatabase.Use, seeds rows directly in MySQL through Scalar or TestData, opens a form, works
' its controls by name, and then checks the form's lists or the database. Message boxes go through
' Quietly, which requires that none appear, or through Confirming, which presses OK or Yes on each
' one and returns their captions. Rights writes shared fields of ModMain by reflection, so
' permissions set in one test stay in force until they are reset. Rows of an ObjectListView are
' reached through late binding, and clicks on lists and links go through their protected On
' methods by reflection.
Imports LansaVex
Imports MySql.Data.MySqlClient
' Shipment screens, their further jobs: an expense request approved, authorized, paid and reversed; estimate lines
' deleted and estimates listed by period; marketing clients and their contacts; the combo lists many screens load.
Public Class ShipmentJobsTests

    ''' <summary>
    ''' Ticks are 100 ns units, so \ 10000 gives milliseconds. Mod 10000000 keeps the last seven
    ''' digits, and D7 pads them, so a count ending in ...0012345 gives prefix &amp; "0012345".
    ''' Values repeat after 10,000,000 ms, about 2.8 hours, and two calls in the same millisecond
    ''' return the same text.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString("D7")
    End Function

    ''' <summary>
    ''' FindString matches the start of an item's text without regard to case and returns -1 when
    ''' nothing matches. On failure the assertion lists every item's display text, so the message
    ''' shows what was offered.
    ''' </summary>
    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
    End Sub

    ''' <summary>
    ''' Runs the step through Answering and fails unless Answering's result is empty, so the step
    ''' must show no message box.
    ''' </summary>
    Private Shared Sub Quietly(action As Action)
        Assert.Empty(Answering(action))
    End Sub

    ' Runs a step and presses OK on each message box it shows; gives their texts.
    Private Shared Function Confirming(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, and a modal message box keeps pumping
        ' messages. The handler therefore runs while a box raised by the step is still open.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' ToList copies the forms first, because pressing a button closes
                               ' the box and changes Application.OpenForms during the loop. Boxes
                               ' are recognized only by their type name.
                               For Each b As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   ' Only the caption is recorded, so results read like "Petty
                                   ' Cash Approval", without the message text.
                                   seen.Add(b.Text)
                                   ' The & access-key marker is stripped before comparing. First
                                   ' throws if a box offers neither OK nor Yes.
                                   b.Controls.OfType(Of Button).First(Function(x) x.Text.Replace("&", "") = "OK" OrElse x.Text.Replace("&", "") = "Yes").PerformClick()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when the step throws, so it cannot press
            ' boxes raised by later steps.
            t.Dispose()
        End Try
        Return seen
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

    ' The logged-in user's rights (ModMain), as the login sets them.
    Private Shared Sub Rights(value As Boolean, ParamArray names() As String)
        ' ModMain is looked up in the assembly of the screens. Its fields are shared, so values
        ' set here outlast the call and affect every form opened later.
        Dim m As Type = GetType(FreightUI.UIPettyCashRequest).Assembly.GetType("FreightUI.ModMain")
        ' The user id is set to 1 on every call, including Rights(True) with no names.
        m.GetField("myuserid").SetValue(Nothing, 1)
        For Each n As String In names
            ' GetField finds only public fields. A name that is not present gives Nothing, and
            ' SetValue on it then throws.
            m.GetField(n).SetValue(Nothing, value)
        Next
    End Sub

    Private Shared Function Rows(Of T)(f As Form, list As String) As List(Of T)
        ' Objects is read through late binding on the list control. Cast(Of T) throws if any row
        ' object is not a T.
        Return CType(CType(Ctl(Of Control)(f, list), Object).Objects, IEnumerable).Cast(Of T)().ToList()
    End Function

    ' Ticks the rows of an ObjectListView whose objects pick tells, as a user ticks their boxes.
    Private Shared Sub Tick(f As Form, list As String, pick As Func(Of Object, Boolean))
        ' Every row is set, so rows not picked become unticked; ticking one row also clears any
        ' earlier ticks.
        For Each it As BrightIdeasSoftware.OLVListItem In Ctl(Of ListView)(f, list).Items
            it.Checked = pick(it.RowObject)
        Next
        ' DoEvents lets the check-change handling run before the test reads the form.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub UIPettyCashRequest_ApprovesAuthorizesPaysAndReversesARequest()
        TestDatabase.Use()
        ' A fresh currency keeps this test's accounts and items apart from other runs, and the
        ' item and acc lookups below filter by it.
        Dim sym As String = Unique("R"), cur As Integer = TestData.Currency(sym)
        Scalar("CALL editcurrency(@p0, @p1)", cur, sym)
        ' Each entry holds a name, a type and a number. They are passed to addaccount in reverse
        ' order, number first.
        For Each a In {({"Current Assets", "Assets", 1}), ({"Office Expenses", "Expense", 6}), ({"Capital", "Equity", 4})}
            Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), cur)
        Next
        ' item finds an account item by name within the test currency; acc then maps an item to
        ' its account.
        Dim item As Func(Of String, Integer) = Function(n) CInt(Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE ai.accountItemName = @p0 AND a.CurrencyID = @p1", n, cur))
        Dim acc As Func(Of Integer, Integer) = Function(i) CInt(Scalar("SELECT accountid FROM accountitems WHERE accountItemId = @p0", i))
        Dim petty As Integer = item("Petty Cash"), office As Integer = item("Office Expenses")
        ' Posts a float of 500 that gives the Petty Cash item the balance shown later in
        ' lblCurrentBalance and reduced by the payment.
        Scalar("CALL postTransaction(@p0, 500, NOW(), 'float', @p1, @p2, 0, @p3, @p4, 0, @p5, 1, '')", Unique("FLOAT-"), acc(petty), petty, acc(item("Capital")), item("Capital"), cur)
        Dim charge As String = Unique("PORT FEE ")
        TestData.Insert("INSERT INTO charges (chargename, freightcurrencyid, accountID, accountItemID) VALUES (@p0, @p1, @p2, @p3)", charge, cur, acc(office), office)
        Dim runner As String = Unique("Kofi ")
        TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'Asante')", runner)
        ' The authorizer right is off while the request is approved, so the approval step comes
        ' first. The right is granted only before the authorize step.
        Rights(False, "AccountingAuthorizer")
        Rights(True, "Accounts", "AccountingApprover", "AccountsPayable")
        Try
            Using f As New FreightUI.UIPettyCashRequest
                Quietly(Sub() f.Show())
                ' The charge name is unique, so it picks out this test's request. status uses
                ' Single, which throws if the list holds no matching row or several.
                Dim mine As Func(Of Object, Boolean) = Function(o) CType(o, pettycashtransaction).myexpensedescription.chargename = charge
                Dim status As Func(Of String) = Function() Rows(Of pettycashtransaction)(f, "lvAccountsCur").Single(Function(o) mine(o)).RequestStatus
                ' btnAdd is pressed before and after the fields are filled, and the request then
                ' appears in lvAccountsCur under the test's charge.
                Quietly(Sub() Click(f, "btnAdd"))
                PickItem(f, "cboExpDescription", charge)
                ' Recipients are offered as last name, a comma and the first name.
                PickItem(f, "cboRecipient", "ASANTE, " & runner)
                Ctl(Of Control)(f, "txtAmount").Text = "120"
                Quietly(Sub() Click(f, "btnAdd"))
                ' The row is ticked before each action and ticked again before every later one.
                Tick(f, "lvAccountsCur", mine)
                Assert.Equal({"Petty Cash Approval"}, Confirming(Sub() Click(f, "btnApprove")))
                Assert.Equal("APPROVED", status())
                Rights(True, "AccountingAuthorizer")
                Tick(f, "lvAccountsCur", mine)
                ' The caption is checked after the right changes and the row is ticked again.
                Assert.Equal("AUTHORIZE", Ctl(Of Control)(f, "btnAuthorize").Text)
                Confirming(Sub() Click(f, "btnAuthorize"))
                Assert.Equal("AUTHORIZED", status())
                Tick(f, "lvAccountsCur", mine)
                ' Choosing the paying account shows its balance: the 500 from the float.
                PickItem(f, "cboCashTransfer", "Assets : Current Assets : Petty Cash")
                Assert.Equal(500D, CDec(Ctl(Of Control)(f, "lblCurrentBalance").Text))
                ' Paying asks one Yes/No question about the payment date, answered Yes.
                Assert.Equal({"Payment Date: Is the payment date correct?"}, Answering(Sub() Click(f, "btnPay"), yes:=True))
                Assert.Equal("PAID", status())
                ' The 500 float minus the 120 paid leaves 380 on the Petty Cash item.
                Assert.Equal(380D, CDec(Scalar("SELECT accountItemBalance FROM accountitems WHERE accountItemId = @p0", petty)))
                Tick(f, "lvAccountsCur", mine)
                Dim reverse As Control = Ctl(Of Control)(f, "lnkReversePayment")
                Assert.True(reverse.Visible)
                ' OnLinkClicked is protected, so it is invoked by reflection to raise the reverse
                ' link's click as a user would. No link is given in the event arguments.
                Confirming(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(reverse, {New LinkLabelLinkClickedEventArgs(Nothing)}))
                Assert.Equal("AUTHORIZED", status())
                ' Reversing returns the request to AUTHORIZED and puts the 120 back: 380 + 120 =
                ' 500.
                Assert.Equal(500D, CDec(Scalar("SELECT accountItemBalance FROM accountitems WHERE accountItemId = @p0", petty)))
            End Using
        Finally
            ' The shared rights are cleared whatever the outcome, so later tests start without
            ' them.
            Rights(False, "Accounts", "AccountingApprover", "AccountingAuthorizer", "AccountsPayable")
        End Try
    End Sub
    <Fact>
    Public Sub UIEstimateList_UpdatesAnEstimateApprovedWithItsRemarks()
        TestDatabase.Use()
        Dim client As String = Unique("NESTLE ")
        ' The inner insert returns the new client's id, which becomes the estimate's client.
        Dim id As Integer = TestData.Insert("INSERT INTO estimates (clientid, estimateamount) VALUES (@p0, 640)", TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client))
        Dim remark As String = Unique("Client accepted rates ")
        Using f As New FreightUI.UIEstimateList
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnRefresh"))
            Dim lv As Object = Ctl(Of Control)(f, "lvInvoiceList")
            ' SelectedObject is set through late binding, then the protected OnClick is invoked so
            ' the form reacts as it would to a user's click on that row.
            lv.SelectedObject = Rows(Of estimate)(f, "lvInvoiceList").Single(Function(x) x.estimateid = id)
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            Settling()
            Ctl(Of CheckBox)(f, "chkbxApproval").Checked = True
            Ctl(Of Control)(f, "cboEstimateRemarks").Text = remark
            Quietly(Sub() Click(f, "btnUpdate"))
            ' The row is looked up again after the update and compared as text: Approved must read
            ' "True" and Remarks must hold the typed remark.
            Dim e As estimate = Rows(Of estimate)(f, "lvInvoiceList").Single(Function(x) x.estimateid = id)
            Assert.Equal({"True", remark}, {CStr(e.Approved), e.Remarks})
        End Using
    End Sub
    <Fact>
    Public Sub UIEstimateCurrencyBulk_ARefreshOfTheViewerKeepsTheEstimateAndItsCreditsOnce()
        TestDatabase.Use()
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("NESTLE "))
        ' The estimate and the credit share this client and norrarix row, which are also passed to
        ' the form's constructor.
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (clientid, HouseBillOfLading) VALUES (@p0, @p1)", client, Unique("HB"))
        Dim id As Integer = TestData.Insert("INSERT INTO estimates (clientid, houseid, estimateamount) VALUES (@p0, @p1, 640)", client, house)
        TestData.Insert("INSERT INTO clientcredits (clientid, houseid, credit) VALUES (@p0, @p1, 150)", client, house)
        Using f As New FreightUI.UIEstimateCurrencyBulk(id, client, house)
            Quietly(Sub() f.Show())
            ' DsInvoice is not public, so it is read by reflection to count the rows behind the
            ' report.
            Dim ds As DataSet = CType(f.GetType().GetProperty("DsInvoice", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), DataSet)
            Dim viewer As Control = Ctl(Of Control)(f, "ReportViewer1")
            ' The viewer's own toolbar Refresh button is found by its text and clicked. Single
            ' throws unless there is exactly one ToolStrip and one Refresh item.
            Quietly(Sub() viewer.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "Refresh").PerformClick())
            ' One estimate and one credit were seeded, so one row in each table shows the refresh
            ' added no duplicates.
            Assert.Equal({1, 1}, {ds.Tables("dtInvoiceCurrency").Rows.Count, ds.Tables("dtcredits").Rows.Count})
        End Using
    End Sub
    ' Clicks the row of an ObjectListView whose object pick tells, as a user clicks it.
    Private Shared Sub ClickRow(f As Form, list As String, pick As Func(Of Object, Boolean))
        Dim lv As Object = Ctl(Of Control)(f, list)
        ' First throws when no row matches pick.
        lv.SelectedObject = CType(lv.Objects, IEnumerable).Cast(Of Object)().First(pick)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
        Settling()
    End Sub

    <Fact>
    Public Sub AddClientsMarketing_EditsAClientAndKeepsItsContactPersons()
        TestDatabase.Use()
        Rights(True)
        Dim name As String = Unique("KASAPREKO ")
        Dim id As Integer = TestData.Insert("INSERT INTO clients (clientname, clientaddress, clientcity, clientphone, clientcountry, TIN) VALUES (@p0, 'Spintex Rd', 'ACCRA', '0302000000', 'GHANA', 'C0012345678')", name)
        ' This form gets only the client id, so saving it adds a new contact.
        Using c As New FreightUI.AddClientContactsMarketing(id)
            Quietly(Sub() c.Show())
            Ctl(Of Control)(c, "txtContactName").Text = "Ama Owusu"
            Ctl(Of Control)(c, "txtPosition").Text = "Buyer"
            Ctl(Of Control)(c, "txtPhone").Text = "0244000000"
            Quietly(Sub() Click(c, "btnSave"))
        End Using
        ' MAX picks the newest contact of this client, which is the one just saved.
        Dim contact As Integer = CInt(Scalar("SELECT MAX(contactpersonid) FROM clientcontactpersons WHERE clientid = @p0", id))
        ' CShort narrows the id. An id above 32767 would raise an OverflowException here.
        Using c As New FreightUI.AddClientContactsMarketing(CShort(contact), id, "AMA OWUSU", "BUYER", "0244000000", False)
            Quietly(Sub() c.Show())
            Ctl(Of Control)(c, "txtPosition").Text = "Head of Purchasing"
            Quietly(Sub() Click(c, "btnSave"))
        End Using
        Using f As New FreightUI.AddClientsMarketing
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnLoadAll"))
            ClickRow(f, "lvClientList", Function(o) CType(o, client).clientid = id)
            ' Single also shows that the edit changed the existing contact rather than adding a
            ' second one.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvContacts").Items.Cast(Of ListViewItem).Single()
            ' Name and position come back in capitals, as the edit form was given them.
            Assert.Equal({"AMA OWUSU", "HEAD OF PURCHASING"}, {row.Text, row.SubItems(1).Text})
            ' btnAdd is pressed before and after the name is changed. The label and the stored
            ' client name then show the update.
            Quietly(Sub() Click(f, "btnAdd"))
            Ctl(Of Control)(f, "txtname").Text = name & " LTD"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Update Successful", Ctl(Of Control)(f, "lblSaveResults").Text)
        End Using
        ' Reading the name from the database shows the rename was stored, not just displayed.
        Assert.Equal(name & " LTD", CStr(Scalar("SELECT clientname FROM clients WHERE ClientId = @p0", id)))
    End Sub

    <Fact>
    Public Sub ClientContactPersonSearch_FindsAContactByName()
        TestDatabase.Use()
        Dim contact As String = Unique("ABENA")
        Dim id As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("GOLDEN TREE "))
        TestData.Insert("INSERT INTO clientcontactpersons (clientid, contactname, contactNumber) VALUES (@p0, @p1, '0244111222')", id, contact)
        Dim found As ArrayList = Nothing
        ' found is assigned inside the lambda. Quietly fails the test if the search shows any
        ' message.
        Quietly(Sub() found = New clientcontactperson().searchclient(contact))
        Dim c As clientcontactperson = Assert.Single(found.Cast(Of clientcontactperson))
        ' CObj makes the expected array Object(), so the string and integer values compare element
        ' by element with Equals.
        Assert.Equal({CObj(contact), "0244111222", id}, {c.contactname, c.contactNumber, c.myClient.clientid})
    End Sub
    <Fact>
    Public Sub UIShipmentConsoMonitoring_MovesAGroupageHouseToTheShippingLineStage()
        TestDatabase.Use()
        Dim bl As String = Unique("GRP")
        ' The bill of lading also serves as the job number, and the house gets the same value as
        ' its house BL.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, JobType) VALUES (@p0, CURDATE(), @p0, 'CONSOLIDATION')", bl)
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading, trackingstatus) VALUES (@p0, @p1, @p2, 'EXPECTED')", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("SHOPRITE ")), bl)
        Using f As New FreightUI.UIShipmentConsoMonitoring
            Quietly(Sub() f.Show())
            ' The Groupage page is selected and Settling runs before lvGroupage is read.
            Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment").SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krPageGroupage")
            Settling()
            Dim lv As Object = Ctl(Of Control)(f, "lvGroupage")
            lv.SelectedObject = Rows(Of package)(f, "lvGroupage").First(Function(p) p.norrarix.norrarixid = houseId)
            ' The menu item is read as a property by reflection. Both public and non-public
            ' members are searched, because a WithEvents field in VB is exposed as a property.
            Dim move As ToolStripMenuItem = CType(f.GetType().GetProperty("ToUnstuffingShippinglineToolStripMenuItem", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(f), ToolStripMenuItem)
            ' The move asks one Yes/No question, answered Yes. The house then goes from EXPECTED
            ' to SHIPPING LINE.
            Assert.Equal({"Move Confirmation: Are you sure you want to move items to Unstuffing (Shipping Line Release)?"}, Answering(Sub() move.PerformClick(), yes:=True))
            Settling()
        End Using
        Assert.Equal("SHIPPING LINE", CStr(Scalar("SELECT trackingstatus FROM norrarix WHERE norrarixid = @p0", houseId)))
    End Sub
    <Fact>
    Public Sub UIShipmentConsoMonitoring_UpdatesAPickupAndKeepsItsInternalReleaseDate()
        TestDatabase.Use()
        Rights(True)
        Dim bl As String = Unique("PU")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, JobType) VALUES (@p0, CURDATE(), @p0, 'PICKUP')", bl)
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading, trackingstatus) VALUES (@p0, @p1, @p2, 'EXPECTED')", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("MELCOM ")), bl)
        ' The pickup starts with its internal release flagged and a release date set. Saving
        ' through btnPickupAdd must leave that date unchanged.
        TestData.Insert("INSERT INTO trackingpickup (NorrarixID, InternalDORelease, InternalDOReleaseDate) VALUES (@p0, 1, '2024-03-15')", houseId)
        Using f As New FreightUI.UIShipmentConsoMonitoring
            Quietly(Sub() f.Show())
            Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment").SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krPagePickup")
            Settling()
            ClickRow(f, "lvPickUpPending1", Function(o) CType(o, package).norrarix.norrarixid = houseId)
            Quietly(Sub() Click(f, "btnPickupAdd"))
        End Using
        Assert.Equal(#3/15/2024#, CDate(Scalar("SELECT InternalDOReleaseDate FROM trackingpickup WHERE NorrarixID = @p0", houseId)))
    End Sub
    <Fact>
    Public Sub UIDeliveryOrderLetter_KeepsTheCollectorAndShowsTheHouseOnTheLetter()
        TestDatabase.Use()
        Rights(True)
        Dim bl As String = Unique("DO")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, ContainerNumber) VALUES (@p0, CURDATE(), @p0, 'MSKU1234567')", bl)
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("GOIL ")), bl)
        ' 900 invoiced with 400 paid leaves 500 due, the value AmtDue must hold.
        TestData.Insert("INSERT INTO clientinvoices (houseid, invoiceamount, totalamountpaid) VALUES (@p0, 900, 400)", houseId)
        Using f As New FreightUI.UIDeliveryOrderLetter
            Quietly(Sub() f.Show())
            ' Refresh with the BL typed fills cboHseBL. Picking the house then saves the collector
            ' fields typed before it.
            Ctl(Of Control)(f, "txtHseBillofLading").Text = bl
            Quietly(Sub() Click(f, "btnRefresh"))
            Ctl(Of Control)(f, "txtCollectorName").Text = "Yaw Darko"
            Ctl(Of Control)(f, "txtIDType").Text = "PASSPORT"
            Ctl(Of Control)(f, "txtIDNumber").Text = "G1234567"
            ' Picking the house shows exactly one box, captioned FreightUI with the text Saved.
            Assert.Equal({"FreightUI: Saved"}, Answering(Sub() PickItem(f, "cboHseBL", bl)))
            Assert.Equal(500D, CDec(f.GetType().GetField("AmtDue", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)))
            Dim ds As DataSet = CType(f.GetType().GetProperty("dsFreight", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(f), DataSet)
            ' Exactly one delivery-note row must exist, and it must carry the master's container
            ' number.
            Assert.Equal("MSKU1234567", CStr(Assert.Single(ds.Tables("dtDeliveryNote").Rows.Cast(Of DataRow))("ContainerNumber")))
        End Using
        ' A second form opened with the BL reads the saved collector back, in capitals.
        Using f As New FreightUI.UIDeliveryOrderLetter(bl)
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnRefresh"))
            Quietly(Sub() PickItem(f, "cboHseBL", bl))
            Assert.Equal("YAW DARKO", Ctl(Of Control)(f, "txtCollectorName").Text)
        End Using
    End Sub
    <Fact>
    Public Sub UIWarehouseWaybillReport_PrintsTheWaybillsOfTheHouse()
        TestDatabase.Use()
        Dim bl As String = Unique("LX")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber) VALUES (@p0, CURDATE(), @p0)", bl)
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("DANGOTE "))
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, client, bl)
        ' The waybill number is WB followed by the house BL, for example WB + LX0012345.
        TestData.Insert("INSERT INTO waybills (waybillnumber, norrarixid, clientid, drivername, destination) VALUES (@p0, @p1, @p2, 'KOJO ANSAH', 'TAMALE')", "WB" & bl, houseId, client)
        Using r As New FreightUI.UIWarehouseWaybillReport(houseId)
            Quietly(Sub() r.Show())
            ' DsWarehouse is read by reflection. The report must hold exactly one row that brings
            ' the waybill number, the destination and the house BL together.
            Dim ds As DataSet = CType(r.GetType().GetProperty("DsWarehouse", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(r), DataSet)
            Dim row As DataRow = Assert.Single(ds.Tables("dtWarehouseWaybill").Rows.Cast(Of DataRow))
            Assert.Equal({"WB" & bl, "TAMALE", bl}, {CStr(row("waybillnumber")), CStr(row("Destination")), CStr(row("HouseBillOfLading"))})
        End Using
    End Sub
    <Fact>
    Public Sub UIPettyCashRequest_RequestsABillableExpenseOnAHouseAndItsContainer()
        TestDatabase.Use()
        Rights(True)
        Dim sym As String = Unique("B"), cur As Integer = TestData.Currency(sym)
        Scalar("CALL editcurrency(@p0, @p1)", cur, sym)
        ' The expense account is inserted directly. The charge below points at it and is marked
        ' billable with type e.
        Dim account As Integer = TestData.Insert("INSERT INTO accounts (accountName, accountType, CurrencyID) VALUES ('Clearing Expenses', 'Expense', @p0)", cur)
        Dim charge As String = Unique("DEMURRAGE ")
        TestData.Insert("INSERT INTO charges (chargename, chargetype, accountID, freightcurrencyid, Billable) VALUES (@p0, 'e', @p1, @p2, 1)", charge, account, cur)
        TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES ('Esi', 'Quaye')")
        Dim agent As String = Unique("GLOBAL AGENCY ")
        TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", agent)
        ' Unique("") yields seven digits, so box is four letters and seven digits, for example
        ' TGHU0012345.
        Dim bl As String = Unique("HB"), box As String = "TGHU" & Unique("")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, ContainerNumber) VALUES (@p0, CURDATE(), @p0, @p1)", bl, box)
        TestData.Insert("INSERT INTO shipmentcontainers (oceanmasterid, containerNumber) VALUES (@p0, @p1)", master, box)
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("UNILEVER ")), bl)
        Using f As New FreightUI.UIPettyCashRequest
            Quietly(Sub() f.Show())
            Quietly(Sub() Click(f, "btnAdd"))
            PickItem(f, "cboExpDescription", charge)
            ' A mistyped house BL left, then the right one: the amount can be typed again.
            Dim houseBL As Control = Ctl(Of Control)(f, "txtHouseBL")
            ' OnLostFocus is protected. Invoking it by reflection runs the field's leave handling
            ' without moving focus.
            Dim leave As Action = Sub() GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(houseBL, {EventArgs.Empty})
            houseBL.Text = "XX" & bl
            Quietly(leave)
            Ctl(Of Control)(f, "txtHouseBL").Text = bl
            Quietly(leave)
            Assert.True(Ctl(Of Control)(f, "txtAmount").Enabled, "txtAmount stays disabled after the right house BL")
            ' With the right BL, the master's container is listed in lvContainers.
            Assert.Equal(box, Ctl(Of ListView)(f, "lvContainers").Items(0).Text)
            Ctl(Of RadioButton)(f, "rbAgent").Checked = True
            PickItem(f, "cboVendor", agent)
            PickItem(f, "cboRecipient", "QUAYE, Esi")
            Ctl(Of Control)(f, "txtAmount").Text = "340"
            ' Setting the container number is wrapped so that any handler it fires must show no
            ' message box.
            Quietly(Sub() Ctl(Of Control)(f, "txtContainerNumber").Text = box)
            Quietly(Sub() Click(f, "btnAdd"))
            Dim mine As Func(Of Object, Boolean) = Function(o) CType(o, pettycashtransaction).myexpensedescription.chargename = charge
            Dim lv As Object = Ctl(Of Control)(f, "lvAccountsCur")
            lv.SelectedObject = Rows(Of pettycashtransaction)(f, "lvAccountsCur").Single(Function(o) mine(o))
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            ' Clicking the saved row must settle without messages and bring its container back
            ' ticked.
            Assert.Empty(Settling())
            Assert.True(Ctl(Of ListView)(f, "lvContainers").Items(0).Checked)
        End Using
        ' The stored request is found by its unique container number and must point at the house.
        Assert.Equal(houseId, CInt(Scalar("SELECT norrarixid FROM pettycashrequests WHERE ContainerNumber = @p0", box)))
    End Sub
    <Fact>
    Public Sub UIPettyCashRequest_ShowsARequestOnNoHouseAfterOneOnAHouse()
        TestDatabase.Use()
        Rights(True)
        Dim bl As String = Unique("HB")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber) VALUES (@p0, CURDATE(), @p0)", bl)
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("FANMILK ")), bl)
        ' Two taxi fares: one billed to the house, one not.
        Dim taxi As Integer = TestData.Insert("INSERT INTO charges (chargename, chargetype) VALUES (@p0, 'e')", Unique("TAXI FARE "))
        ' The billed request carries the master and the house; the other request has neither.
        Dim billed As Integer = TestData.Insert("INSERT INTO pettycashrequests (descriptionid, expenseamount, expenseuserid, oceanmasterid, norrarixid) VALUES (@p0, 40, 1, @p1, @p2)", taxi, master, houseId)
        Dim other As Integer = TestData.Insert("INSERT INTO pettycashrequests (descriptionid, expenseamount, expenseuserid) VALUES (@p0, 25, 1)", taxi)
        Using f As New FreightUI.UIPettyCashRequest
            Quietly(Sub() f.Show())
            ClickRow(f, "lvAccountsCur", Function(o) CType(o, pettycashtransaction).pettycashtransid = billed)
            ' Clicking the house-less row after the billed one checks that the billable tick and
            ' the house BL of the first row are cleared.
            ClickRow(f, "lvAccountsCur", Function(o) CType(o, pettycashtransaction).pettycashtransid = other)
            Assert.Equal({"False", ""}, {CStr(Ctl(Of CheckBox)(f, "chkbxBillable").Checked), Ctl(Of Control)(f, "txtHouseBL").Text})
        End Using
    End Sub
    <Fact>
    Public Sub UIAddEstimateCurrencyOnly_OpensAQuotationWithItsLinesAndDeletesOne()
        TestDatabase.Use()
        Dim bl As String = Unique("QT")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber) VALUES (@p0, CURDATE(), @p0)", bl)
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("CARGILL "))
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, client, bl)
        ' The estimate total of 700 is the sum of the two lines below: 200 + 500.
        Dim est As Integer = TestData.Insert("INSERT INTO estimates (houseid, clientid, estimateamount, QtyInvoice) VALUES (@p0, @p1, 700, 1)", houseId, client)
        Dim handling As String = Unique("HANDLING "), haulage As String = Unique("HAULAGE ")
        For Each line In {({handling, "200"}), ({haulage, "500"})}
            ' Each line's charge is inserted inline. Its amount serves as both the charge amount
            ' and the rate, with a quantity of 1.
            TestData.Insert("INSERT INTO estimatedetails (estimateid, chargeid, chargeamount, ChargeRate, Qty) VALUES (@p0, @p1, @p2, @p2, 1)", est, TestData.Insert("INSERT INTO charges (chargename, rate) VALUES (@p0, @p1)", line(0), line(1)), line(1))
        Next
        Using f As New FreightUI.UIAddEstimateCurrencyOnly(houseId, bl, est, "CARGILL", Today, "Q-1", client, "")
            Quietly(Sub() f.Show())
            Dim lv As ListView = Ctl(Of ListView)(f, "lvResults")
            Assert.Equal({handling, haulage}, lv.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
            ' The first row is selected, then OnClick is invoked so the form treats it as clicked
            ' before btnDelete.
            lv.Items(0).Selected = True
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            Quietly(Sub() Click(f, "btnDelete"))
            Assert.Equal({haulage}, lv.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
            ' A line added with an empty quantity stops the final save without losing the stored line.
            Dim kept As Object = Scalar("SELECT estimatedetailid FROM estimatedetails WHERE estimateid = @p0", est)
            ' btnAdd is pressed, the quantity is emptied, and btnAdd is pressed again. The list
            ' then holds two rows: haulage and the new line.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtQty").Text = ""
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal(2, lv.Items.Count)
            ' The final save shows exactly one message.
            Assert.Single(Answering(Sub() Click(f, "btnFinalOK")))
            Assert.Equal(kept, Scalar("SELECT estimatedetailid FROM estimatedetails WHERE estimateid = @p0", est))
        End Using
        ' Only the haulage line remains stored. The deleted handling line is gone, and the line
        ' with no quantity was never saved.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM estimatedetails WHERE estimateid = @p0", est)))
    End Sub
End Class
