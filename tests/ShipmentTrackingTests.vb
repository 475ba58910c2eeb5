' Shipment tracking (second half): a house's own tracking events added, edited and deleted on Add/Edit Tracking.
Public Class ShipmentTrackingTests

    ''' <summary>
    ''' Builds a name from the prefix plus the last seven digits of the current time in
    ''' milliseconds. Mod binds tighter than &amp;, so only the number is reduced: ticks of
    ''' 638,000,000,012,345,678 become 63,800,000,001,234 ms, then 1,234, giving "TRK1234". Two
    ''' calls in the same millisecond share the suffix, which is why callers give each value its own
    ''' prefix.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    <Fact>
    Public Sub AddEditTracking_AddsEditsAndDeletesAHousesEvent()
        TestDatabase.Use()
        Dim bl As String = Unique("TRK"), ev As String = Unique("AT BERTH ")
        TestData.Insert("INSERT INTO events (eventname) VALUES (@p0)", ev)
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, CURDATE())", bl)
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading) VALUES (@p0, @p1)", master, bl)
        ' Delete is offered to Admin and Super User.
        Dim group As Reflection.FieldInfo = GetType(FreightUI.AddEditTracking).Assembly.GetType("FreightUI.ModMain").GetField("UserGroup")
        ' ModMain.UserGroup is a shared field, so setting it affects every form in the process.
        ' The old value is kept here and put back in the Finally block.
        Dim was As Object = group.GetValue(Nothing)
        group.SetValue(Nothing, "Admin")
        Try
            ' The form is given the bill of lading, the house id and the master id of the rows
            ' just inserted. Its list is then expected to hold only events added during this test.
            Using f As New FreightUI.AddEditTracking(bl, house, master)
                Answering(Sub() f.Show())
                ' The first click on btnAdd comes before any field is filled and its result is not
                ' checked. Only the second click, after the event, status and details are set,
                ' must leave Answering with an empty result.
                Click(f, "btnAdd")
                Dim cbo As ComboBox = Ctl(Of ComboBox)(f, "cbotrackevents")
                ' FindStringExact returns -1 when no item matches, which clears the selection. The
                ' event name inserted above is therefore expected among the combo's items.
                cbo.SelectedIndex = cbo.FindStringExact(ev)
                Ctl(Of Control)(f, "txtEventStatus").Text = "ARRIVED"
                Ctl(Of Control)(f, "txtDetails").Text = "Vessel at berth 3"
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
                Dim lv As ListView = Ctl(Of ListView)(f, "lvResults")
                ' SubItems(1) is the column compared with the typed status. Assert.Single also
                ' requires that the house has exactly one event row.
                Assert.Equal("ARRIVED", Assert.Single(lv.Items.Cast(Of ListViewItem)).SubItems(1).Text)

                lv.Items(0).Selected = True
                ' Setting Selected in code does not raise the list's Click event, so the form's
                ' private handler is invoked by reflection to load the chosen row for editing.
                f.GetType().GetMethod("lvResults_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {lv, EventArgs.Empty})
                Click(f, "btnAdd")
                Ctl(Of Control)(f, "txtEventStatus").Text = "DISCHARGED"
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
                ' A single row that now reads DISCHARGED shows that the edit replaced the event
                ' rather than adding a second one.
                Assert.Equal("DISCHARGED", Assert.Single(lv.Items.Cast(Of ListViewItem)).SubItems(1).Text)

                lv.Items(0).Selected = True
                f.GetType().GetMethod("lvResults_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {lv, EventArgs.Empty})
                ' The confirmation is answered yes. Exactly one item must be collected by
                ' Answering, and the list must be empty afterwards.
                Assert.Single(Answering(Sub() Click(f, "btnDelete"), yes:=True))
                Assert.Empty(lv.Items)
            End Using
        Finally
            group.SetValue(Nothing, was)
        End Try
    End Sub

    <Fact>
    Public Sub UIShipmentMonitoring_RecordsTheUCROfAHouseNotDeliveredOnTheMDAPage()
        TestDatabase.Use()
        Dim bl As String = Unique("CLR")
        ' JobNumber is given the same value as the bill of lading.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber) VALUES (@p0, CURDATE(), @p0)", bl)
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading) VALUES (@p0, @p1)", master, bl)
        Using f As New FreightUI.UIShipmentMonitoring
            Answering(Sub() f.Show())
            Dim nav = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment")
            nav.SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krtabPgMDA")
            Settling()
            ' Rows are matched by the house's norrarixid rather than by text, so other houses
            ' already in the database do not interfere.
            Dim isHouse As Func(Of Object, Boolean) = Function(o) CType(o, LansaVex.package).norrarix.norrarixid = house
            Dim lv = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvMDA")
            ' Single throws when the house is missing from the MDA list or appears twice. Either
            ' case fails the test before any input is made.
            lv.Items.Cast(Of BrightIdeasSoftware.OLVListItem).Single(Function(r) isHouse(r.RowObject)).Selected = True
            ' OnClick is protected on Control, so it is called by reflection to raise the list's
            ' Click event for the row just selected.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            Settling()
            Ctl(Of Control)(f, "txtMDASupplierInvoice").Text = "INV-5531"
            Ctl(Of Control)(f, "txtMDAUCR").Text = "UCR-88"
            Assert.Empty(Answering(Sub() Click(f, "btnMDASaveUCR")))
            ' Leaving the MDA page and selecting it again, then settling, makes the assertion read
            ' lv.Objects as it stands after the page is shown anew, not right after the save.
            nav.SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krPageNewBLs")
            nav.SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krtabPgMDA")
            Settling()
            Assert.Equal("UCR-88", CType(lv.Objects.Cast(Of Object).Single(isHouse), LansaVex.package).norrarix.UCR)
        End Using
    End Sub

    <Fact>
    Public Sub UIResourceCenter_CountsAForwardersShipmentsAndContainers()
        TestDatabase.Use()
        Dim agent As String = Unique("FWD ")
        Dim agentId As Integer = TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", agent)
        ' Both masters belong to the new forwarder and are due today: one Import of 2 units and
        ' one Export of 3 units.
        TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, ForwardingAgentId, NoOfUnits, Direction) VALUES (@p0, CURDATE(), @p1, 2, 'Import'), (@p2, CURDATE(), @p1, 3, 'Export')", Unique("FA"), agentId, Unique("FB"))
        Using f As New FreightUI.UIResourceCenter
            Answering(Sub() f.Show())
            Settling()
            Ctl(Of Janus.Windows.UI.Tab.UITab)(f, "mytab").SelectedTab = Ctl(Of Janus.Windows.UI.Tab.UITabPage)(f, "UiTabPage4")
            Settling()
            ' Both dates are set to today so the period covers the ETA given above.
            Ctl(Of DateTimePicker)(f, "dtpFdatefrom").Value = Today
            Ctl(Of DateTimePicker)(f, "dtpFdateto").Value = Today
            Dim cbo As ComboBox = Ctl(Of ComboBox)(f, "cboForwarders")
            ' The combo's Click is raised before an item is chosen. The assertion message that
            ' follows reports how many forwarders the combo holds if the new one is missing.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cbo, {EventArgs.Empty})
            cbo.SelectedIndex = cbo.FindStringExact(agent)
            Assert.True(cbo.SelectedIndex >= 0, cbo.Items.Count & " forwarders")
            ' SelectionChangeCommitted is not raised when SelectedIndex is set in code, so its
            ' handler is invoked directly.
            f.GetType().GetMethod("cboForwarders_SelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {cbo, EventArgs.Empty})
            Assert.Empty(Answering(Sub() Click(f, "btnForwarderRefresh")))
            ' The screen shows a container count as the shipments added to the containers.
            Assert.Equal({"2", "7", "1", "3"}, {"lblNoShipment", "lblContainersSent", "lblShipmentImports", "lblContainersImports"}.Select(Function(n) Ctl(Of Label)(f, n).Text))
        End Using
    End Sub

    <Fact>
    Public Sub UIClearingDelays_StoresWhyAHousesCCVRIsDelayedAndListsIt()
        TestDatabase.Use()
        Dim bl As String = Unique("DLY")
        ' The master's ETA lies three days back, and the house is in CCVR status.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, CURDATE() - INTERVAL 3 DAY)", bl)
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading, trackingstatus) VALUES (@p0, @p1, 'CCVR')", master, bl)
        Using f As New FreightUI.UIClearingDelays
            Answering(Sub() f.Show())
            Settling()
            Dim lv = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvClearingDelays")
            ' row is a function, so every call looks the house up again in the list's current
            ' objects instead of holding one object from before the save.
            Dim row As Func(Of LansaVex.package) = Function() lv.Objects.Cast(Of LansaVex.package).Single(Function(p) p.norrarix.norrarixid = house)
            lv.Items.Cast(Of BrightIdeasSoftware.OLVListItem).Single(Function(r) r.RowObject Is row()).Selected = True
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            Settling()
            Ctl(Of Control)(f, "cboCCVRDelayReason").Text = "AWAITING INVOICE"
            Ctl(Of Control)(f, "txtDelayUpdate").Text = "Shipper to resend"
            Assert.Empty(Answering(Sub() Click(f, "btnAddShipLineRelase")))
            ' The reason is typed in upper case, but the update is typed in mixed case and still
            ' expected back in upper case. After the save, both fields are read from the house's
            ' row in the list.
            Assert.Equal({"AWAITING INVOICE", "SHIPPER TO RESEND"}, {row().norrarix.DelayReason, row().norrarix.DelayReasonUpdate})
        End Using
    End Sub

    <Fact>
    Public Sub UIEmployeeJobsAssigned_SavingAPickedBLKeepsItsDemurragePaidDateAndGateOutRemarks()
        TestDatabase.Use()
        ' The houses are assigned to the employee id the application holds, so they can appear in
        ' that employee's delivery list.
        Dim emp As Object = GetType(FreightUI.UIEmployeeJobsAssigned).Assembly.GetType("FreightUI.ModMain").GetField("myEmployeeID").GetValue(Nothing)
        Dim paid As Date = Today.AddDays(-20), bl As String = Unique("JBA")
        ' Each call inserts a master, a house in Delivery status and a release row. Every release
        ' shares the same paid date, 20 days back, but gets its own gate-out remarks.
        Dim house As Func(Of String, String, Integer) = Function(suffix, remarks)
                                                            Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, CURDATE())", bl & suffix)
                                                            Dim id As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading, trackingstatus, employeeid) VALUES (@p0, @p1, 'Delivery', @p2)", master, bl & suffix, emp)
                                                            TestData.Insert("INSERT INTO trackingrelease (norrarixid, GatedOutRemarks, DemurageDatePaid) VALUES (@p0, @p1, @p2)", id, remarks, paid)
                                                            Return id
                                                        End Function
        Dim a As Integer = house("A", "Seal intact at gate"), b As Integer = house("B", "Truck 7 late")
        Using f As New FreightUI.UIEmployeeJobsAssigned
            Answering(Sub() f.Show())
            Settling()
            Dim lv = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvDeliveryPending")
            ' Only one row is selected on each pass, and Click is raised for it. b is shown first
            ' and a last, so a is the BL being edited when btnReleaseAdd is clicked.
            For Each h As Integer In {b, a}
                For Each r As BrightIdeasSoftware.OLVListItem In lv.Items
                    r.Selected = CType(r.RowObject, LansaVex.package).norrarix.norrarixid = h
                Next
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
                Settling()
            Next
            Assert.Empty(Answering(Sub() Click(f, "btnReleaseAdd")))
            Assert.Equal("Update successful", Ctl(Of Label)(f, "lblReleaseSaveResults").Text)
        End Using
        ' The saved release is read straight from the test database after the form is closed.
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            ' IFNULL turns a cleared paid date into "-". A save that dropped the date would
            ' therefore read "- Seal intact at gate" and fail the comparison.
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand("SELECT CONCAT(IFNULL(DATE(DemurageDatePaid), '-'), ' ', GatedOutRemarks) FROM trackingrelease WHERE norrarixid = " & a, c)
                Assert.Equal(paid.ToString("yyyy-MM-dd") & " Seal intact at gate", CStr(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

    ' Saving the release of a BL that is already billed keeps it billed.
    <Fact>
    Public Sub UIEmployeeJobsAssigned_SavingTheReleaseOfABilledBLKeepsItBilled()
        TestDatabase.Use()
        Dim emp As Object = GetType(FreightUI.UIEmployeeJobsAssigned).Assembly.GetType("FreightUI.ModMain").GetField("myEmployeeID").GetValue(Nothing)
        Dim bl As String = Unique("JBB")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, CURDATE())", bl)
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading, trackingstatus, employeeid) VALUES (@p0, @p1, 'Delivery', @p2)", master, bl, emp)
        ' The release already has ReadyForBilling and Billed set to 1 before the form is opened.
        TestData.Insert("INSERT INTO trackingrelease (norrarixid, ReadyForBilling, Billed) VALUES (@p0, 1, 1)", house)
        Using f As New FreightUI.UIEmployeeJobsAssigned
            Answering(Sub() f.Show())
            Settling()
            Dim lv = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvDeliveryPending")
            For Each r As BrightIdeasSoftware.OLVListItem In lv.Items
                r.Selected = CType(r.RowObject, LansaVex.package).norrarix.norrarixid = house
            Next
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            Settling()
            Assert.Empty(Answering(Sub() Click(f, "btnReleaseAdd")))
            Assert.Equal("Update successful", Ctl(Of Label)(f, "lblReleaseSaveResults").Text)
        End Using
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            ' CBool of the stored Billed value must be True after the save.
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand("SELECT Billed FROM trackingrelease WHERE norrarixid = " & house, c)
                Assert.True(CBool(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

    ' The consignee fill lists the masters due in the period that hold a house of the consignee.
    <Fact>
    Public Sub UIResourceCenter_ConsigneeFillListsTheConsigneesMasters()
        TestDatabase.Use()
        Dim box As String = Unique("MSCU")
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("CONSIGNEE "))
        ' The container number and the bill of lading are the same value, and that value is what
        ' lvMaster is expected to show.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, ContainerNumber) VALUES (@p0, CURDATE(), @p0)", box)
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading, clientid) VALUES (@p0, @p1, @p2)", master, box, client)
        Using f As New FreightUI.UIResourceCenter
            Answering(Sub() f.Show())
            Settling()
            Ctl(Of DateTimePicker)(f, "dtpFrom").Value = Today
            Ctl(Of DateTimePicker)(f, "dtpTo").Value = Today
            ' The consignee is chosen by writing the client id into the private searchhseid field.
            ' fill_ListviewConsignee is then invoked directly, bypassing any picker on the form.
            f.GetType().GetField("searchhseid", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, client)
            Assert.Empty(Answering(Sub() f.GetType().GetMethod("fill_ListviewConsignee", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, Nothing)))
            ' Comparing with a one-item array requires that lvMaster shows this master's container
            ' number and nothing else.
            Assert.Equal({box}, Ctl(Of ListView)(f, "lvMaster").Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub UIShipmentMonitoring_MarksABLWaitingForDutyMoreThanTwoDaysSinceItsCCVR()
        TestDatabase.Use()
        Dim bl As String = Unique("DTY")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, CURDATE())", bl)
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading, trackingstatus) VALUES (@p0, @p1, 'BOE')", master, bl)
        ' The CCVR row is dated five days back while the house is still in BOE status.
        TestData.Insert("INSERT INTO trackingfcvr (norrarixid, datereceived) VALUES (@p0, CURDATE() - INTERVAL 5 DAY)", house)
        Using f As New FreightUI.UIShipmentMonitoring
            Answering(Sub() f.Show())
            Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment").SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krPageBOE")
            Settling()
            Dim row = Ctl(Of ListView)(f, "lvBOEStatus").Items.Cast(Of BrightIdeasSoftware.OLVListItem).Single(Function(r) CType(r.RowObject, LansaVex.package).norrarix.norrarixid = house)
            ' Duty is unpaid 5 days after the CCVR came in, so the row is marked red.
            Assert.Contains(row.SubItems.Cast(Of ListViewItem.ListViewSubItem), Function(c) c.BackColor = Drawing.Color.Red)
        End Using
    End Sub
End Class
