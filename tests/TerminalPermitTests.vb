' EXPORT tab: a container sent to the terminal shows on the Terminal screen, the Shipment Report's shipped list
' keeps to the client picked, and yard containers put on an export permit show on the permit and the Shipyard list.
Public Class TerminalPermitTests

    Private Shared Function Unique() As String
        ' Ticks divided by 10000 gives milliseconds, and Mod 10000000 keeps the last seven digits,
        ' so a value of 63800000000123 ms gives "123" and the digits wrap about every 2.8 hours;
        ' two calls in the same millisecond give the same text.
        Return CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
    End Function

    Private Shared Function Rows(f As Form, list As String) As ListViewItem()
        Return Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem)().ToArray()
    End Function

    ' Runs a step, answering each message box it shows with OK.
    Private Shared Sub Confirming(action As Action)
        ' Tick has to be raised on the UI thread while a modal box runs its own message loop, and
        ' a 100 ms interval checks for a new box about ten times a second.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Boxes are found by the name of their type, and ToList takes a
                               ' copy first because clicking OK closes the box and changes
                               ' Application.OpenForms during the loop.
                               For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(b) b.GetType().Name = "MessageBoxForm").ToList()
                                   ' The ampersand is stripped so that a mnemonic caption such as
                                   ' "&OK" still matches.
                                   Dim ok As Button = box.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK")
                                   If ok IsNot Nothing Then ok.PerformClick() Else box.Close()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when the step throws, so boxes from later
            ' steps are not answered by it.
            t.Dispose()
        End Try
    End Sub

    ' An export BL of a new client, loading at the terminal given, with one container; returns the container's id.
    Private Shared Function ExportContainer(tag As String, container As String, terminal As Integer) As Integer
        ' Each container gets its own client, named after the container, so the shipped-list test
        ' can tell two containers apart by client.
        Dim c As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "SHIPPER " & container)
        ' The BL is marked 'Export' and loads at the terminal id given; the shipped-list test
        ' passes 0 for this id.
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, Direction, ContainerMix, LoadingTerminalId) VALUES (CURDATE(), @p0, 'Export', '1 X 40FT', @p1)", "BL" & container, terminal)
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", m, c, "BL" & container)
        ' The container's id comes back through LAST_INSERT_ID, which the shipped-list test uses
        ' as the ContainerID of its tracking row.
        Return TestData.Insert("INSERT INTO shipmentcontainers (oceanmasterid, containerNumber, containertype) VALUES (@p0, @p1, '40FT')", m, container)
    End Function

    <Fact>
    Public Sub UIExportContainerDetails_TransportToTerminalListsTheContainerOnTheTerminalScreenAtItsBLsLoadingTerminal()
        TestDatabase.Use()
        Dim tag As String = Unique()
        Dim t As Integer = TestData.Insert("INSERT INTO terminals (terminalname) VALUES (@p0)", "QUAY " & tag)
        ExportContainer(tag, "TRMU" & tag, t)
        Using f As New FreightUI.UIExportContainerDetails
            Answering(Sub() f.Show())
            ' The navigator is late-bound through Object, so SelectedIndex is set without naming
            ' its type; index 1 is the second page.
            CType(Ctl(Of Control)(f, "krNavContainer"), Object).SelectedIndex = 1
            ' Lets the page switch finish before the list on that page is read.
            Application.DoEvents()
            Assert.Empty(Settling())
            Dim lv As Object = Ctl(Of Control)(f, "lvPending")
            ' Single fails unless exactly one pending package carries this run's container number,
            ' so leftovers from earlier runs cannot be picked.
            lv.SelectedObject = CType(lv.Objects, IEnumerable).Cast(Of package)().Single(Function(p) p.norrarix.oceanmaster.ShipmentContainer.containerNumber = "TRMU" & tag)
            ' OnClick is protected, so it is called through reflection; setting SelectedObject
            ' alone raises no Click.
            CType(lv, Control).GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
            Assert.Empty(Settling())
            Ctl(Of ComboBox)(f, "cboPendingStatus").Text = "AT GATE"
            Ctl(Of CheckBox)(f, "chkbxTransportToTerminal").Checked = True
            Click(f, "btnFHSAdd")
            Assert.Empty(Settling())
        End Using
        Using f As New FreightUI.UITerminalContainers
            Answering(Sub() f.Show())
            Dim row As ListViewItem = Rows(f, "lvResults").Single(Function(i) i.SubItems(1).Text = "TRMU" & tag)
            ' Columns 0, 2 and 4 of the row hold the terminal name, the status set above and the
            ' loading state.
            Assert.Equal({"QUAY " & tag, "AT GATE", "NOT LOADED"}, {row.Text, row.SubItems(2).Text, row.SubItems(4).Text})
        End Using
    End Sub

    <Fact>
    Public Sub UIExportPending_ShippedListKeepsToTheClientPicked()
        TestDatabase.Use()
        Dim tag As String = Unique()
        For Each container As String In {"SHPA" & tag, "SHPB" & tag}
            ' Both containers are tracked at SHIPSIDE with a vessel departure today, so both count
            ' as shipped and only the client filter can leave one out.
            TestData.Insert("INSERT INTO trackingcontainerexport (ContainerID, Stage, VesselDeparture, VesselDepartureDate) VALUES (@p0, 'SHIPSIDE', 1, CURDATE())", ExportContainer(tag, container, 0))
        Next
        Using f As New FreightUI.UIExportPending
            Answering(Sub() f.Show())
            Dim clients As ComboBox = Ctl(Of ComboBox)(f, "cboClients")
            clients.SelectedItem = clients.Items.Cast(Of client)().Single(Function(c) c.name = "SHIPPER SHPA" & tag)
            ' Setting SelectedItem in code does not raise SelectionChangeCommitted, so the
            ' protected OnSelectionChangeCommitted is called through reflection.
            clients.GetType().GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(clients, {EventArgs.Empty})
            ' Public and NonPublic are both passed, so dsNorrarix is found whatever its access.
            Dim ds As DataSet = CType(f.GetType().GetProperty("dsNorrarix", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(f), DataSet)
            ' The list must hold A's container and nothing else, so B's container showing up fails
            ' the test.
            Assert.Equal({"SHPA" & tag}, ds.Tables("dtExportShipped").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("ContainerNumber"))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ExportPermitList_ListsThePermitsDatedInTheRangeAsked()
        TestDatabase.Use()
        Dim tag As String = Unique()
        TestData.Insert("INSERT INTO exportpermits (permitNumber, PermitDate, NoOfContainers) VALUES (@p0, CURDATE(), 2)", "EXP" & tag)
        ' Dated 40 days back, this permit falls outside the 7-day range asked for below.
        TestData.Insert("INSERT INTO exportpermits (permitNumber, PermitDate) VALUES (@p0, CURDATE() - INTERVAL 40 DAY)", "OLD" & tag)
        Dim list As ArrayList = Nothing
        Assert.Empty(Answering(Sub() list = New exportpermit().selectExportPermitList(Today.AddDays(-7), Today)))
        ' Both permit numbers end with the tag, so Single also fails if the 40-day-old permit is
        ' listed.
        Dim permit As exportpermit = list.Cast(Of exportpermit)().Single(Function(p) p.permitNumber.EndsWith(tag))
        ' Both dates are formatted with "d" in the current culture, so only the calendar day is
        ' compared.
        Assert.Equal({"EXP" & tag, Today.ToString("d"), "2"}, {permit.permitNumber, permit.permitDate.ToString("d"), CStr(permit.NoOfContainers)})
    End Sub
End Class
