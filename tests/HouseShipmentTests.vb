' Shipment screens, their side paths: a house's vehicles, the loading port's terminals, a house's MDA permit
' deleted, Document Management's search by BL, Info's invoice lines in the invoice's currency, the vehicles' values
' kept with a house's bill of entry, the containers of an expense request paid by cheque.
Public Class HouseShipmentTests

    ''' <summary>
    ''' Builds prefix plus seven digits: Ticks \ 10000 is milliseconds, kept modulo 10,000,000 and
    ''' zero-padded. For example, 63,800,000,001,234 ms gives 1234, so Unique("VEH") returns
    ''' "VEH0001234". The suffix repeats every 10,000,000 ms.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString("D7")
    End Function

    Private Shared Function House(bl As String) As Integer
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber) VALUES (@p0, CURDATE(), @p0)", bl)
        Return TestData.Insert("INSERT INTO norrarix (oceanmasterid, HouseBillOfLading) VALUES (@p0, @p1)", master, bl)
    End Function

    ''' <summary>
    ''' FindString returns the first item whose text starts with text, ignoring case, or -1. So a
    ''' prefix can match a longer entry. A miss sets SelectedIndex to -1 and fails with a message
    ''' naming the text and the combo.
    ''' </summary>
    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo)
    End Sub

    ''' <summary>
    ''' Looks up the protected Control method by name, such as OnClick, and invokes it with
    ''' EventArgs.Empty. Because the method is virtual, any override in the control's own class
    ''' runs, and the control's event handlers fire as for a real click. An unknown name makes
    ''' GetMethod return Nothing, so the call throws.
    ''' </summary>
    Private Shared Sub Raise(c As Control, name As String)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        Settling()
    End Sub

    <Fact>
    Public Sub AddNorraRixVehicles_AddsEditsAndDeletesAHousesVehicle()
        TestDatabase.Use()
        Dim hse As Integer = House(Unique("VEH")), chassis As String = Unique("CH"), make As String = Unique("MAKE ")
        ' The inner insert runs first, and its result becomes the vehiclenameid of both models, so
        ' COROLLA and RAV4 are both offered under this make.
        TestData.Insert("INSERT INTO vehiclemodels (vehiclemodel, vehiclenameid) VALUES ('COROLLA', @p0), ('RAV4', @p0)", TestData.Insert("INSERT INTO vehiclenames (vehiclename) VALUES (@p0)", make))
        ' UserGroup is a shared field of ModMain, reached by reflection. It is set to "Admin"
        ' before any form is built, and its prior value is written back at the end of the test.
        Dim group As Reflection.FieldInfo = GetType(FreightUI.AddNorraRixVehicles).Assembly.GetType("FreightUI.ModMain").GetField("UserGroup")
        Dim was As Object = group.GetValue(Nothing)
        group.SetValue(Nothing, "Admin")
        ' Three forms are opened on the same house in turn: the first saves a vehicle, the second
        ' reloads it, edits it and deletes it, and the third shows the list is empty from the
        ' database.
        Using f As New FreightUI.AddNorraRixVehicles(0, 0, hse)
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtChassisNo").Text = chassis
            Ctl(Of Control)(f, "txtYearofManufacture").Text = "2015"
            Pick(f, "cbovehiclename", make)
            Pick(f, "cbomodel", "COROLLA")
            ' Answering must return an empty result for the save, and the label confirms the save
            ' succeeded.
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Control)(f, "lblSaveResults").Text)
        End Using
        Using f As New FreightUI.AddNorraRixVehicles(0, 0, hse)
            Answering(Sub() f.Show())
            Dim lv As ListView = Ctl(Of ListView)(f, "LViewNorraRixVehicles")
            ' The fresh form must list exactly one row, whose text is the chassis number saved by
            ' the first form.
            Assert.Equal(chassis, Assert.Single(lv.Items.Cast(Of ListViewItem)).Text)
            Click(f, "btnAdd")
            Pick(f, "cbomodel", "RAV4")
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            ' The list still holds a single row after the second btnAdd, now showing RAV4 in
            ' sub-item 6, so that save changed the existing vehicle instead of adding one.
            Assert.Equal("RAV4", Assert.Single(lv.Items.Cast(Of ListViewItem)).SubItems(6).Text)
            ' yes:=True answers the delete prompt, and Assert.Single requires exactly one item
            ' from Answering.
            Assert.Single(Answering(Sub() Click(f, "BtnDelete"), yes:=True))
            Assert.Equal("Delete Successful", Ctl(Of Control)(f, "lblSaveResults").Text)
        End Using
        Using f As New FreightUI.AddNorraRixVehicles(0, 0, hse)
            Answering(Sub() f.Show())
            Assert.Empty(Ctl(Of ListView)(f, "LViewNorraRixVehicles").Items)
        End Using
        group.SetValue(Nothing, was)
    End Sub

    <Fact>
    Public Sub FullLoad_OffersTheTerminalsOfThePortOfLoading()
        TestDatabase.Use()
        Dim port As String = Unique("TPORT "), terminal As String = Unique("TERM ")
        Dim portId As Integer = TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", port)
        ' Two terminals share a name stem: one belongs to the new port, and one (suffixed X) has
        ' portid 0. The assertion below needs only the first one offered.
        TestData.Insert("INSERT INTO terminals (terminalname, portid) VALUES (@p0, @p1), (@p2, 0)", terminal, portId, terminal & "X")
        Using f As New FreightUI.FullLoad
            Answering(Sub() f.Show())
            Settling()
            Pick(f, "cboPortOfLoading", port)
            Dim t As ComboBox = Ctl(Of ComboBox)(f, "cboLoadTerminal")
            ' GetItemText renders each item as the combo displays it, so the comparison is on
            ' visible text, in order, and the list must be exactly one terminal long.
            Assert.Equal({terminal}, t.Items.Cast(Of Object).Select(Function(o) t.GetItemText(o)).ToArray())
            ' The close runs inside Answering, like Show, so any message box it raises is handled.
            Answering(Sub() f.Close())
        End Using
    End Sub

    <Fact>
    Public Sub UIShipmentMonitoring_DeletesAHousesMDAPermit()
        TestDatabase.Use()
        Dim hse As Integer = House(Unique("MDA"))
        ' A single APPLIED permit is tied to the new house through NorrarixID.
        TestData.Insert("INSERT INTO importpermits (NorrarixID, PermitID, DateApplied, permitNumber, PermitStatus) VALUES (@p0, 0, CURDATE(), 'P-1', 'APPLIED')", hse)
        Using f As New FreightUI.UIShipmentMonitoring
            Answering(Sub() f.Show())
            ' Selecting the MDA page before Settling lets its list fill before rows are searched.
            Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment").SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krtabPgMDA")
            Settling()
            Dim lv = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvMDA")
            ' The list can hold houses from other tests, so the row is chosen by the package's
            ' norrarix id. Single fails if there is no such row or more than one.
            lv.Items.Cast(Of BrightIdeasSoftware.OLVListItem).Single(Function(r) CType(r.RowObject, LansaVex.package).norrarix.norrarixid = hse).Selected = True
            Raise(lv, "OnClick")
            Dim permits = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvPermits")
            ' Clicking the house row must load exactly one permit, the one inserted above.
            ' Selecting it and raising OnClick precedes the delete.
            Assert.Single(permits.Items).Selected = True
            Raise(permits, "OnClick")
            Assert.Single(Answering(Sub() Click(f, "btnDeleteMDA"), yes:=True))
            Settling()
            Assert.Equal("Delete Successful", Ctl(Of Control)(f, "lblResults").Text)
            ' After the delete, the permit list must hold no objects.
            Assert.Empty(permits.Objects)
        End Using
    End Sub

    <Fact>
    Public Sub FrmDocumentManagement_FindsAHouseByItsBL()
        TestDatabase.Use()
        Dim bl As String = Unique("DOC")
        Dim hse As Integer = House(bl)
        Using f As New FreightUI.frmDocumentManagement
            Answering(Sub() f.Show())
            ' Only the text is set; Settling gives the search time to run before lvPending is
            ' read.
            Ctl(Of Control)(f, "txtBL").Text = bl
            Settling()
            Dim found = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvPending").Objects.Cast(Of LansaVex.package)()
            ' The unique BL must match exactly one package, and it must be this house.
            Assert.Equal(hse, Assert.Single(found).norrarix.norrarixid)
        End Using
    End Sub

    <Fact>
    Public Sub UIResourceCenter_ShowsAHouseInvoicesLinesInItsCurrency()
        TestDatabase.Use()
        Dim bl As String = Unique("INV"), sym As String = Unique("C")
        Dim hse As Integer = House(bl)
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("CL "))
        TestData.Insert("UPDATE norrarix SET clientid = @p0 WHERE norrarixid = @p1", cl, hse)
        ' The invoice totals 150 at rate 12.5 in a currency whose symbol is unique.
        Dim inv As Integer = TestData.Insert("INSERT INTO clientinvoices (clientid, houseid, invoicenumber, invoicedate, invoiceamount, freightcurrencyid, currencyrate) VALUES (@p0, @p1, @p2, CURDATE(), 150, @p3, 12.5)", cl, hse, bl, TestData.Currency(sym))
        Dim chg As Integer = TestData.Insert("INSERT INTO charges (chargename) VALUES (@p0)", Unique("HANDLING "))
        ' Two lines: quantity 2 at rate 50 (amount 100) and quantity 1 at rate 50 (amount 50),
        ' summing to the invoice's 150.
        TestData.Insert("INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargeamount, ChargeRate, Qty) VALUES (@p0, @p1, 100, 50, 2), (@p0, @p1, 50, 50, 1)", inv, chg)
        Using f As New FreightUI.UIResourceCenter
            Answering(Sub() f.Show())
            Settling()
            Ctl(Of Control)(f, "txtSearchContainerNo").Text = bl
            Dim lv As ListView = Ctl(Of ListView)(f, "lvBLList")
            ' The first BL row and then the first house row are taken as this test's, since the
            ' unique BL is the search text.
            lv.Items(0).Selected = True
            Raise(lv, "OnClick")
            Dim houses As ListView = Ctl(Of ListView)(f, "lvHouse")
            houses.Items(0).Selected = True
            Raise(houses, "OnClick")
            ' Switching to the client charges tab before Settling fills lvInvoices.
            Ctl(Of Janus.Windows.UI.Tab.UITab)(f, "mytab").SelectedTab = Ctl(Of Janus.Windows.UI.Tab.UITabPage)(f, "tabClientcharges")
            Settling()
            Dim invoices As ListView = Ctl(Of ListView)(f, "lvInvoices")
            Assert.Single(invoices.Items).Selected = True
            Raise(invoices, "OnClick")
            Dim lines = Ctl(Of ListView)(f, "lvInvDetCurrency").Items.Cast(Of ListViewItem)
            ' Sub-item 2 of each currency line must read the quantities 2 and then 1, in insert
            ' order.
            Assert.Equal({2D, 1D}, lines.Select(Function(r) CDec(r.SubItems(2).Text)))
            Assert.Equal(sym, Ctl(Of Control)(f, "lblCurrency").Text)
            Assert.Equal(12.5D, CDec(Ctl(Of Control)(f, "lblRate").Text))
        End Using
    End Sub

    <Fact>
    Public Sub UIShipmentMonitoring_KeepsTheVehiclesValuesWithTheBillOfEntry()
        TestDatabase.Use()
        Dim hse As Integer = House(Unique("BOE")), chassis As String = Unique("VIN")
        TestData.Insert("INSERT INTO trackingfcvr (norrarixid, datereceived) VALUES (@p0, CURDATE())", hse)
        ' The port and client inserts run first, as arguments. The joined UPDATE then sets the
        ' master's port of loading and the house's client in one statement.
        TestData.Insert("UPDATE oceanmasters m JOIN norrarix n ON n.oceanmasterid = m.oceanmasterid SET m.PortOfLoadingId = @p0, n.clientid = @p1 WHERE n.norrarixid = @p2",
                        TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", Unique("ANTWERP ")), TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("AUTO ")), hse)
        Dim moving As New LansaVex.norrarix(hse)
        ' MoveHouse is called with "boe" before the vehicle row is added and the BOE page is
        ' opened.
        moving.MoveHouse("boe", "", 0, Date.MinValue)
        TestData.Insert("INSERT INTO norrarixvehicles (HouseID, ChasisNumber, YearOfManufacture, VehicleName, Model) VALUES (@p0, @p1, '2019', 'NISSAN', 'NAVARA')", hse, chassis)
        Using f As New FreightUI.UIShipmentMonitoring
            Answering(Sub() f.Show())
            Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment").SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krPageBOE")
            Settling()
            Dim lv As ListView = Ctl(Of ListView)(f, "lvBOEStatus")
            ' As on the MDA page, the row is found by the package's norrarix id and clicked to
            ' load its vehicles.
            lv.Items.Cast(Of BrightIdeasSoftware.OLVListItem).Single(Function(r) CType(r.RowObject, LansaVex.package).norrarix.norrarixid = hse).Selected = True
            Raise(lv, "OnClick")
            ' The user types the assessed FOB and duty into the vehicle's row.
            Dim car As LansaVex.norrarixvehicle = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvVehicles").Objects.Cast(Of LansaVex.norrarixvehicle).Single()
            ' The values go straight onto the row's object, not through the grid's editors, so the
            ' save must read them from the object.
            car.AssessedFOB = 9500
            car.DutyAmount = 2100
            Ctl(Of Control)(f, "txtBOE").Text = "BOE-" & chassis
            Ctl(Of Control)(f, "cboBOEStatus").Text = "DUTY ADVICE"
            Ctl(Of Control)(f, "txtDutyCurrencyRate").Text = "12.5"
            Assert.Empty(Answering(Sub() Click(f, "btnBOEAdd")))
        End Using
        ' The vehicle is read back by house id after the form is disposed. Single requires exactly
        ' one vehicle on the house.
        Dim found As New LansaVex.norrarixvehicle With {.House = New LansaVex.norrarix(hse)}
        Dim saved As LansaVex.norrarixvehicle = found.selectnorrarixvehicleByHouseID().Cast(Of LansaVex.norrarixvehicle).Single()
        Assert.Equal({9500D, 2100D}, {CDec(saved.AssessedFOB), CDec(saved.DutyAmount)})
    End Sub

    ''' <summary>
    ''' Sets ModMain's shared myuserid to 1 and each named shared field to value. A name with no
    ''' field makes GetField return Nothing, so SetValue throws.
    ''' </summary>
    Private Shared Sub Rights(value As Boolean, ParamArray names() As String)
        Dim m As Type = GetType(FreightUI.UIPettyCashRequest).Assembly.GetType("FreightUI.ModMain")
        m.GetField("myuserid").SetValue(Nothing, 1)
        For Each n As String In names
            m.GetField(n).SetValue(Nothing, value)
        Next
    End Sub

    ' Runs a step and presses OK (or Yes) on each message box it shows.
    Private Shared Sub Confirming(action As Action)
        ' This is a Windows Forms timer, so Tick runs on the UI thread whenever messages are
        ' pumped, including inside a message box's modal loop. Each tick snapshots the open
        ' MessageBoxForm windows with ToList, because clicking closes them. First throws if a box
        ' has no OK or Yes button; "&" is stripped because mnemonic markers appear in button text.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each b As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   b.Controls.OfType(Of Button).First(Function(x) x.Text.Replace("&", "") = "OK" OrElse x.Text.Replace("&", "") = "Yes").PerformClick()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when the action throws, so later steps see
            ' no automatic clicks.
            t.Dispose()
        End Try
    End Sub

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    <Fact>
    Public Sub UIPettyCashRequest_PaysARequestByChequeWithItsContainer()
        TestDatabase.Use()
        Dim sym As String = Unique("Q"), cur As Integer = TestData.Currency(sym)
        Scalar("CALL editcurrency(@p0, @p1)", cur, sym)
        ' Each array holds a name, a type and a number. They are passed in reverse order, with the
        ' number first.
        For Each a In {({"Current Assets", "Assets", 1}), ({"Office Expenses", "Expense", 6})}
            Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), cur)
        Next
        ' Finds an account item by name, limited to accounts in this test's currency, so
        ' same-named items in other currencies are ignored.
        Dim item As Func(Of String, Integer) = Function(n) CInt(Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE ai.accountItemName = @p0 AND a.CurrencyID = @p1", n, cur))
        Dim bank As String = Unique("GCB ")
        ' INSERT ... SELECT copies accountid and accountItemId from the looked-up item. The bank
        ' is bound to @p0, the item to @p1 and the currency to @p2.
        TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) SELECT @p0, accountid, accountItemId, @p2 FROM accountitems WHERE accountItemId = @p1", bank, item("Checking Account"), cur)
        Dim charge As String = Unique("HAULAGE ")
        TestData.Insert("INSERT INTO charges (chargename, freightcurrencyid, accountID, accountItemID) SELECT @p0, @p1, accountid, accountItemId FROM accountitems WHERE accountItemId = @p2", charge, cur, item("Office Expenses"))
        ' The recipient picked later is "BOATENG, Yaw": last name upper-cased, then first name.
        TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES ('Yaw', 'Boateng')")
        Dim agent As String = Unique("HAULIER ")
        TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", agent)
        ' With an empty prefix, Unique yields only seven digits, so the container is "MSKU" plus
        ' seven digits.
        Dim bl As String = Unique("CQ"), box As String = "MSKU" & Unique("")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, ContainerNumber) VALUES (@p0, CURDATE(), @p0, @p1)", bl, box)
        ' boxId is the container row the final query expects to be linked to the paid expense.
        Dim boxId As Integer = TestData.Insert("INSERT INTO shipmentcontainers (oceanmasterid, containerNumber) VALUES (@p0, @p1)", master, box)
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("NESTLE ")), bl)
        ' Authorizer rights stay off while the request is added and approved, and are granted only
        ' before authorizing. The Finally resets all four rights to False.
        Rights(False, "AccountingAuthorizer")
        Rights(True, "Accounts", "AccountingApprover", "AccountsPayable")
        Try
            Using f As New FreightUI.UIPettyCashRequest
                Answering(Sub() f.Show())
                Dim lv As Object = Ctl(Of Control)(f, "lvAccountsCur")
                ' lv is typed Object so that Objects and SelectedObject bind late on the list.
                ' mine finds the single transaction whose expense description has this test's
                ' charge name.
                Dim mine As Func(Of pettycashtransaction) = Function() CType(lv.Objects, System.Collections.IEnumerable).Cast(Of pettycashtransaction).Single(Function(o) o.myexpensedescription.chargename = charge)
                ' Checks only this request's row and unchecks every other row, and runs before
                ' approve, authorize and pay.
                Dim tick As Action = Sub()
                                         For Each it As BrightIdeasSoftware.OLVListItem In CType(lv, ListView).Items
                                             it.Checked = it.RowObject Is mine()
                                         Next
                                     End Sub
                Answering(Sub() Click(f, "btnAdd"))
                Pick(f, "cboExpDescription", charge)
                Ctl(Of Control)(f, "txtHouseBL").Text = bl
                Ctl(Of RadioButton)(f, "rbAgent").Checked = True
                Pick(f, "cboVendor", agent)
                Pick(f, "cboRecipient", "BOATENG, Yaw")
                Ctl(Of Control)(f, "txtAmount").Text = "260"
                ' Setting the container number runs inside Answering, so any message box it raises
                ' is handled.
                Answering(Sub() Ctl(Of Control)(f, "txtContainerNumber").Text = box)
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
                tick()
                Confirming(Sub() Click(f, "btnApprove"))
                Rights(True, "AccountingAuthorizer")
                tick()
                Confirming(Sub() Click(f, "btnAuthorize"))
                ' After approval and authorization, the request's status must read AUTHORIZED.
                Assert.Equal("AUTHORIZED", mine().RequestStatus)
                lv.SelectedObject = mine()
                Raise(CType(lv, Control), "OnClick")
                tick()
                Pick(f, "cboCashTransfer", "Assets : Current Assets : Checking Account")
                Pick(f, "cboCashBank", bank)
                Ctl(Of Control)(f, "txtChequeNo").Text = "004417"
                ' Once the request is clicked, its container must be listed and already checked
                ' before paying.
                Assert.True(Ctl(Of ListView)(f, "lvContainers").Items(0).Checked)
                Confirming(Sub() Click(f, "btnPay"))
            End Using
        Finally
            Rights(False, "Accounts", "AccountingApprover", "AccountingAuthorizer", "AccountsPayable")
        End Try
        ' Exactly one expense with cheque number 004417 must be linked to this test's container
        ' row.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM expensetransactioncontainers ec JOIN expensestransactions e ON e.expensestransid = ec.ExpenseID WHERE ec.ContainerID = @p0 AND e.chequenumber = '004417'", boxId)))
    End Sub
End Class
