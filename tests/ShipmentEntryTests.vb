' Shipment entry and tracking (first half): a full load BL entered again after Cancel and updated once found by search
' (its house keeping its tracking status), a quick entry's container and its BL on the start page's expected list, and a
' house's new BL documents on the port tracking screen.
Public Class ShipmentEntryTests

    ''' <summary>
    ''' Appends the current time in milliseconds (Ticks divided by 10,000) modulo 10,000,000, so the
    ''' suffix has at most seven digits and repeats about every 2.8 hours. Calls made within one
    ''' millisecond differ only by their prefixes.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' FindString returns the first item whose text begins with the given text, ignoring case,
        ' or -1 when none does. Setting -1 clears the selection, and the assertion then names the
        ' missing text and combo.
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo)
    End Sub

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Integer
        ' TestData.Insert is reused for counts and updates too; the COUNT(*) assertions below
        ' compare its integer result.
        Return TestData.Insert(sql, values)
    End Function

    <Fact>
    Public Sub FullLoad_AsksAgainForTheListsClearedByCancelAndUpdatesABLFoundBySearch()
        TestDatabase.Use()
        Dim line As String = Unique("LINE "), vessel As String = Unique("VSL "), port As String = Unique("PORT "), agent As String = Unique("AGENT ")
        Dim cntType As String = Unique("CT "), client As String = Unique("CLIENT "), bl As String = Unique("FLU")
        ' The shipping line is inserted first, inside the call, and its returned id becomes the
        ' vessel's shippinglineid, so the vessel belongs to the picked line.
        TestData.Insert("INSERT INTO vessels (vesselname, shippinglineid) VALUES (@p0, @p1)", vessel, TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", line))
        ' Two ports are seeded: the plain name for loading and the one ending in D for discharge.
        TestData.Insert("INSERT INTO ports (portname) VALUES (@p0), (@p1)", port, port & "D")
        TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", agent)
        TestData.Insert("INSERT INTO containertypes (containertypename) VALUES (@p0)", cntType)
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Using f As New FreightUI.FullLoad
            Answering(Sub() f.Show())
            Settling()
            Answering(Sub() Click(f, "btnAdd"))
            Ctl(Of Control)(f, "txtBillLading").Text = bl
            Ctl(Of Control)(f, "txtContainerNo").Text = "CN" & bl
            Pick(f, "cboShippingLine", line)
            Pick(f, "cboVessel", vessel)
            Pick(f, "cboPortOfLoading", port)
            ' OnGotFocus is protected on Control, so reflection is used to raise the discharge
            ' combo's GotFocus event. No real focus change happens in the test, so handlers tied
            ' to that event run only this way, before Pick searches the items.
            GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(Of Control)(f, "cboPortOfDischarge"), {EventArgs.Empty})
            Pick(f, "cboPortOfDischarge", port & "D")
            For Each c As String In {"cboLoadingForwarder", "cboDestForwarder"}
                Pick(f, c, agent)
            Next
            Pick(f, "cboContainerType", cntType)
            Pick(f, "cboConsignee", client)
            Pick(f, "cboNotify", client)
            Ctl(Of Control)(f, "txtDescription").Text = "Frozen fish"
            ' Answering returns the messages shown while the action ran. Exactly one is expected
            ' during this save, and it is answered yes.
            Assert.Single(Answering(Sub() Click(f, "btnAdd"), yes:=True))
            Answering(Sub() Click(f, "btnExit"))

            ' After Cancel the reloaded lists stand empty: a second save asks for them, as the program says.
            Answering(Sub() Click(f, "btnAdd"))
            ' The forwarder combo's text is empty after Cancel, which is the state the next save
            ' runs into.
            Assert.Equal("", Ctl(Of Control)(f, "cboLoadingForwarder").Text)
            Ctl(Of Control)(f, "txtBillLading").Text = bl & "B"
            Ctl(Of Control)(f, "txtContainerNo").Text = "CN" & bl & "B"
            Ctl(Of Control)(f, "txtDescription").Text = "Rice"
            Assert.Single(Answering(Sub() Click(f, "btnAdd"), yes:=True))
            ' The label text must match exactly, including its leading space.
            Assert.Equal(" Value(s) Required", Ctl(Of Label)(f, "lblResults").Text)
            Answering(Sub() Click(f, "btnExit"))

            ' The house has been moved on by tracking; the update keeps that status.
            Scalar("UPDATE norrarix SET trackingstatus = 'BOE' WHERE HouseBillOfLading = @p0", bl)
            ' Searching for the first BL and raising the list's protected OnClick on its first row
            ' loads it with no message. The two btnAdd clicks after that edit the row and save it.
            Ctl(Of Control)(f, "txtSearch").Text = bl
            Answering(Sub() Click(f, "btnSearch1"))
            Dim lv As ListView = Ctl(Of ListView)(f, "lvResults")
            lv.Items(0).Selected = True
            Assert.Empty(Answering(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})))
            Answering(Sub() Click(f, "btnAdd"))
            Ctl(Of Control)(f, "txtVoyage").Text = "V77"
            Ctl(Of Control)(f, "txtSealNumber").Text = "SEAL1"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
        End Using
        ' The master row must now hold the new voyage and seal, and the house row must still carry
        ' the BOE status set before the update.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM oceanmasters WHERE BillOfLading = @p0 AND Voyage = 'V77' AND SealNumber = 'SEAL1'", bl))
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM norrarix WHERE HouseBillOfLading = @p0 AND trackingstatus = 'BOE'", bl))
    End Sub

    <Fact>
    Public Sub NewEntry_KeepsTheQuickEntrysContainerWithTheShipment()
        TestDatabase.Use()
        Dim client As String = Unique("QCLIENT "), bl As String = Unique("QE")
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Using f As New FreightUI.NewEntry
            Answering(Sub() f.Show())
            Ctl(Of Control)(f, "txtBillLading").Text = bl
            Pick(f, "cboConsignee", client)
            Ctl(Of Control)(f, "txtDescription").Text = "Spare parts"
            Assert.Empty(Answering(Sub() Click(f, "btnSave")))
            ' The saved BL must appear as the first row of the form's list.
            Assert.Equal(bl, Ctl(Of ListView)(f, "lvResults").Items(0).Text)
        End Using
        ' @p0 stands for both the BL and the container number, so the count is 1 only if the
        ' stored container number equals the BL.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM shipmentcontainers c JOIN oceanmasters m ON m.oceanmasterid = c.oceanmasterid WHERE m.BillOfLading = @p0 AND c.containerNumber = @p0", bl))
    End Sub

    ' A quick entry BL is stored Expected, as a full load BL is, so the start page lists it among the expected shipments.
    <Fact>
    Public Sub NewEntry_PutsItsBLAmongTheStartPagesExpectedShipments()
        TestDatabase.Use()
        Dim client As String = Unique("QCLIENT "), bl As String = Unique("QX")
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Using f As New FreightUI.NewEntry
            Answering(Sub() f.Show())
            Ctl(Of Control)(f, "txtBillLading").Text = bl
            Pick(f, "cboConsignee", client)
            Ctl(Of Control)(f, "txtDescription").Text = "Tyres"
            Assert.Empty(Answering(Sub() Click(f, "btnSave")))
        End Using
        Using p As New FreightUI.StartPage
            Answering(Sub() p.Show())
            Settling()
            ' The start page is opened only after the entry form is disposed, and its
            ' lvConsolidations list must include the BL.
            Assert.Contains(bl, Ctl(Of ListView)(p, "lvConsolidations").Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        End Using
    End Sub
    ''' <summary>
    ''' Raises an event by invoking its protected On... method on type t, which is Control unless
    ''' given. A method declared only on a subclass, such as DateTimePicker's OnCloseUp, needs that
    ''' subclass passed, since GetMethod on Control would return Nothing and Invoke would then
    ''' throw. Settling runs after each raise.
    ''' </summary>
    Private Shared Sub Raise(c As Object, handler As String, Optional t As Type = Nothing)
        If t Is Nothing Then t = GetType(Control)
        t.GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        Settling()
    End Sub

    ' Selects a page of the tracking screen (by way of another, so its list loads) and clicks the house's row on its list.
    Private Shared Sub PickOn(f As Form, page As String, list As String, houseId As Integer)
        Dim nav = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonNavigator)(f, "krNavShipment")
        nav.SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, "krtabPgMDA")
        nav.SelectedPage = Ctl(Of ComponentFactory.Krypton.Navigator.KryptonPage)(f, page)
        Settling()
        Dim lv As ListView = Ctl(Of ListView)(f, list)
        ' Rows are ObjectListView items whose row objects are packages. Single demands exactly one
        ' row for the house, and the raised click then loads it.
        lv.Items.Cast(Of BrightIdeasSoftware.OLVListItem).Single(Function(r) CType(r.RowObject, LansaVex.package).norrarix.norrarixid = houseId).Selected = True
        Raise(lv, "OnClick")
    End Sub

    <Fact>
    Public Sub UIShipmentMonitoring_RecordsANewBLsDocumentsItsETAAndItsTracking()
        TestDatabase.Use()
        Dim bl As String = Unique("TRK"), doc As String = Unique("PACKING LIST ")
        ' JobNumber and ContainerNumber reuse the BL as well, and the ETA starts at today.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, ContainerNumber) VALUES (@p0, CURDATE(), @p0, @p0)", bl)
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("TEMA STEEL ")), bl)
        Dim docId As Integer = TestData.Insert("INSERT INTO housedocumenttypes (documentname) VALUES (@p0)", doc)
        Using f As New FreightUI.UIShipmentMonitoring
            Answering(Sub() f.Show())
            PickOn(f, "krPageNewBLs", "lvNewBL", houseId)
            Dim docs = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvHouseDocuments")
            ' Finds the house's received-document row for the seeded type. Setting its date and
            ' checking it marks that document received before the update.
            Dim row As LansaVex.housedocumentreceived = docs.Objects.Cast(Of LansaVex.housedocumentreceived).Single(Function(d) d.HouseDocument.Housedocumenttypeid = docId)
            row.DateReceived = Today
            docs.CheckObject(row)
            Ctl(Of Control)(f, "cboNewBLStatus").Text = "SENT FOR DOCUMENTATION"
            Assert.Empty(Answering(Sub() Click(f, "btnUpdateNewBL")))
            Ctl(Of DateTimePicker)(f, "dtpNewETA").Value = Today.AddDays(3)
            ' Setting the new ETA three days ahead and raising CloseUp saves it. Exactly one
            ' message, naming the BL, is expected.
            Assert.Equal({"FreightUI: ETA Updated for BL: " & bl}, Answering(Sub() Raise(Ctl(Of DateTimePicker)(f, "dtpNewETA"), "OnCloseUp", GetType(DateTimePicker))))
            ' Picked again, the house shows the document received.
            PickOn(f, "krPageNewBLs", "lvNewBL", houseId)
            ' After re-picking the house, the row for the seeded type must still be checked, which
            ' shows the received mark was stored and read back.
            Assert.True(docs.IsChecked(docs.Objects.Cast(Of LansaVex.housedocumentreceived).Single(Function(d) d.HouseDocument.Housedocumenttypeid = docId)))

            PickOn(f, "krPageTrack", "lvTrack", houseId)
            Ctl(Of DateTimePicker)(f, "dtpTrackETA").Value = Today.AddDays(5)
            Ctl(Of Control)(f, "txtTrackRemarks").Text = "Vessel at anchorage"
            Assert.Equal({"Tracking: Tracking updated for BL: " & bl}, Answering(Sub() Click(f, "btnTrackUpdate")))
        End Using
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM trackingnewblsreceived WHERE Norrarixid = @p0 AND BLStatus = 'SENT FOR DOCUMENTATION'", houseId))
        ' The tracking update's five-day ETA replaces the three-day one set above, so the master
        ' ETA must be today plus 5.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM oceanmasters WHERE oceanmasterid = @p0 AND ETA = CURDATE() + INTERVAL 5 DAY", master))
        ' The remark, typed in mixed case, is expected to be stored upper-cased.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM norrarixtracking WHERE norrarixid = @p0 AND details = 'VESSEL AT ANCHORAGE'", houseId))
    End Sub

    ' Two documents of seeded types are stored on a house and found again, with the document database set to the
    ' program's own (the section that Database Details writes).
    <Fact>
    Public Sub UIAdddocument_StoresTwoDocumentsOnAHouseAndFindsThemAgain()
        TestDatabase.Use()
        Dim mgf As String = Path.Combine(Path.GetTempPath(), "freighttests_" & TestDatabase.Name, "SFO", "datasource.mgf"), main As String = File.ReadAllText(mgf)
        ' Offset 12 is the length of "<Datasource>", so the copied text is everything between that
        ' opening tag and "<ConnectionSource>". It is wrapped as the DocumentDatasource inside a
        ' RemoteDatasource and inserted before the closing tag. This requires the file to start
        ' with "<Datasource>" and to contain "<ConnectionSource>".
        File.WriteAllText(mgf, main.Replace("</Datasource>", "<RemoteDatasource><DocumentDatasource>" & main.Substring(12, main.IndexOf("<ConnectionSource>") - 12) & "</DocumentDatasource></RemoteDatasource></Datasource>"))
        Dim bl As String = Unique("DOC")
        ' The inner inserts run first, creating the master with the BL and today's ETA and then a
        ' client. Their ids link the new house, whose house BL equals the master's.
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, CURDATE())", bl), TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("TEMA STEEL ")), bl)
        Using f As New FreightUI.UIAdddocument(bl)
            ' Both Answering and Settling must return nothing here, so showing and loading the
            ' form raise no message.
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Empty(Settling())
            For Each doc As String In {"PACKING LIST", "COMMERCIAL INVOICE"}
                Pick(f, "cboDocType", doc)
                Ctl(Of Control)(f, "txtDocName").Text = doc & " " & bl
                Ctl(Of Control)(f, "txtFile").Text = "/tmp/" & doc & ".pdf"
                Assert.Empty(Answering(Sub() Click(f, "btnSave")))
                Assert.Empty(Settling())
            Next
        End Using
        Using f As New FreightUI.UIAdddocument(bl)
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Empty(Settling())
            ' A second form on the same BL must list both documents by their type in column 1, in
            ' the order they were saved.
            Assert.Equal({"PACKING LIST", "COMMERCIAL INVOICE"}, Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        End Using
    End Sub
    <Fact>
    Public Sub UIContainers_AddsAContainerToAShipmentAndSetsItsUnits()
        TestDatabase.Use()
        Dim bl As String = Unique("CTN"), cntType As String = Unique("20GP ")
        TestData.Insert("INSERT INTO containertypes (containertypename) VALUES (@p0)", cntType)
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, ContainerNumber) VALUES (@p0, CURDATE(), @p0, @p0)", bl)
        ' The seeded container makes the first row, so after the add the list must hold exactly
        ' these two numbers in this order.
        TestData.Insert("INSERT INTO shipmentcontainers (oceanmasterid, containerNumber) VALUES (@p0, @p1)", master, "MSCU" & bl)
        Using f As New FreightUI.UIContainers(master, bl)
            Answering(Sub() f.Show())
            Settling()
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtContainerNo").Text = "TGHU" & bl
            Ctl(Of Control)(f, "txtSealNumber").Text = "SL" & bl
            Ctl(Of Control)(f, "txtGrossWeight").Text = "2400"
            Pick(f, "cboContainerType", cntType)
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal({"MSCU" & bl, "TGHU" & bl}, Ctl(Of ListView)(f, "lvContainers").Items.Cast(Of ListViewItem).Select(Function(r) r.Text))
            ' LinkClicked is raised through reflection with empty link args. The unit count is
            ' then expected to read 2 for the two containers.
            Answering(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(Of LinkLabel)(f, "lnkSyncNumbers"), {New LinkLabelLinkClickedEventArgs(Nothing)}))
            Settling()
            Assert.Equal("2", Ctl(Of Label)(f, "lblNoOfUnits").Text)
            ' An edited container number typed in lower case is stored upper-cased, as a save stores it.
            Dim lv As ListView = Ctl(Of ListView)(f, "lvContainers")
            ' The second row is the container added above. Clicking it and then btnAdd opens it
            ' for the edit that follows.
            lv.Items(1).Selected = True
            Raise(lv, "OnClick")
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtContainerNo").Text = "tcnu" & bl
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
        End Using
        ' BINARY makes the MySQL comparison case-sensitive, so only the upper-cased TCNU number is
        ' counted.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM shipmentcontainers WHERE oceanmasterid = @p0 AND BINARY containerNumber = @p1", master, "TCNU" & bl))
    End Sub
    <Fact>
    Public Sub UIResourceCenter_FindsABLByItsNumberAndShowsItsConsignees()
        TestDatabase.Use()
        Dim bl As String = Unique("INF"), client As String = Unique("GOIL ")
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, JobNumber, ContainerNumber) VALUES (@p0, CURDATE(), @p0, @p1)", bl, "CN" & bl)
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client), bl)
        ' With Accounts rights the master's click also shows its invoice totals.
        TestData.Insert("INSERT INTO clientinvoices (oceanmasterid, invoiceamount, totaltax, totalamountpaid) VALUES (@p0, 1000, 50, 400)", master)
        ' ModMain's shared Accounts field is set through reflection on the form assembly. It is
        ' reset in Finally so later tests see False even if the click fails.
        Dim accounts As Reflection.FieldInfo = GetType(FreightUI.UIPettyCashRequest).Assembly.GetType("FreightUI.ModMain").GetField("Accounts")
        accounts.SetValue(Nothing, True)
        Using f As New FreightUI.UIResourceCenter
            Answering(Sub() f.Show())
            Settling()
            ' No button is clicked before exactly one row is required, so typing the BL into the
            ' search box must be enough to filter the list.
            Ctl(Of Control)(f, "txtSearchContainerNo").Text = bl
            Dim lv As ListView = Ctl(Of ListView)(f, "lvBLList")
            Assert.Equal(bl, Assert.Single(lv.Items.Cast(Of BrightIdeasSoftware.OLVListItem)).RowObject.billoflading)
            lv.Items(0).Selected = True
            Try
                Assert.Empty(Answering(Sub() Raise(lv, "OnClick")))
            Finally
                accounts.SetValue(Nothing, False)
            End Try
            ' Unpaid is the invoice amount less the amount paid, 1000 - 400 = 600, and the tax
            ' total is the 50 seeded.
            Assert.Equal({600D, 50D}, {CDec(Ctl(Of Control)(f, "lblTotalUnpaidInvoices").Text), CDec(Ctl(Of Control)(f, "lblTotalInvoiceTax").Text)})
            Assert.Contains(Ctl(Of ListView)(f, "lvHouse").Items.Cast(Of ListViewItem), Function(r) r.SubItems(1).Text = client)
            ' The first btnUpdateNote click comes before the notes label is set, and the second
            ' saves the note with no message. The note is checked on the house row after the form
            ' closes.
            Click(f, "btnUpdateNote")
            Ctl(Of Control)(f, "lblNotes").Text = "Call client on arrival"
            Assert.Empty(Answering(Sub() Click(f, "btnUpdateNote")))
        End Using
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM norrarix WHERE HouseBillOfLading = @p0 AND notes = 'Call client on arrival'", bl))
    End Sub

    <Fact>
    Public Sub UIAddMDAPermitName_AddsAPermitNameOfAnAgencyAndListsIt()
        TestDatabase.Use()
        Dim agency As String = Unique("FDA "), permitName As String = Unique("IMPORT PERMIT ")
        ' The agency is seeded as a shipping agent, and cboMDAs is expected to offer it from that
        ' list.
        TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", agency)
        Using f As New FreightUI.UIAddMDAPermitName
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            Pick(f, "cboMDAs", agency)
            Ctl(Of Control)(f, "txtPermitName").Text = permitName
            Ctl(Of Control)(f, "txtDetails").Text = "Food and drugs"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Contains(Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvResults").Objects.Cast(Of LansaVex.permit), Function(x) x.PermitName = permitName)
        End Using
    End Sub
End Class
