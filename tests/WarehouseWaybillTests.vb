' Warehouse: the waybill print (LX 300) of a house lists the
' packages released out of the warehouse for it.
Public Class WarehouseWaybillTests

    Private Shared Function Unique(prefix As String) As String
        ' Ticks give milliseconds, of which the last seven digits follow the prefix.
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    <Fact>
    Public Sub UIWarehouseWaybillReport_ListsThePackagesReleasedForTheHouse()
        TestDatabase.Use()
        Dim bl As String = Unique("LXP")
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("GOLDFIELDS "))
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, CURDATE())", bl & "M")
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, client, bl)
        ' A second house of the same client on the same master has its own released package, which
        ' the report must leave out.
        Dim other As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, client, bl & "B")
        Dim pkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, packagetype, NoOfPkgs, SerialNo, DateReceived) VALUES (@p0, @p1, 'MINING SPARES', 'CRATE', 3, @p2, CURDATE())", houseId, client, "WR" & bl)
        Dim otherPkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, NoOfPkgs) VALUES (@p0, @p1, 'TYRES', 2)", other, client)
        ' The item gives the report the ItemDescription column for the package that was released.
        TestData.Insert("INSERT INTO items (packageid, itemdescription, quantity) VALUES (@p0, 'PUMP PARTS', 3)", pkg)
        ' Release CR sends out 2 of the 3 crates of the house's package, and CRB sends out 1 of
        ' the other house's 2 tyres.
        TestData.Insert("INSERT INTO outgoingpackages (CargoReleaseNo, PackageID, OutgoingQty) VALUES (@p0, @p1, 2), (@p2, @p3, 1)", "CR" & bl, pkg, "CRB" & bl, otherPkg)
        Using r As New FreightUI.UIWarehouseWaybillReport(houseId)
            ' The report must open without showing any message.
            Assert.Empty(Answering(Sub() r.Show()))
            ' DsWarehouse is read through reflection with both access flags, so it is found
            ' whatever its access.
            Dim ds As DataSet = CType(r.GetType().GetProperty("DsWarehouse", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(r), DataSet)
            ' Exactly one tag row is expected, so the other house's CRB release showing up fails
            ' the test.
            Dim row As DataRow = Assert.Single(ds.Tables("dtOutGoingItemTag").Rows.Cast(Of DataRow))
            ' OutgoingQty must be the 2 released and not the 3 received.
            Assert.Equal({"CR" & bl, "WR" & bl, "PUMP PARTS", "2", "CRATE"},
                         {CStr(row("CargoReleaseNo")), CStr(row("SerialNo")), CStr(row("ItemDescription")), CStr(row("OutgoingQty")), CStr(row("PackageType"))})
        End Using
    End Sub

    ' Clicking a package in the list (to tick it or look at it) leaves its waybill link alone: only the list's
    ' Remove Package from Waybill menu removes it.
    <Fact>
    Public Sub UIWarehouseWaybill_ClickingAPackageDoesNotRemoveItFromTheWaybill()
        TestDatabase.Use()
        Dim bl As String = Unique("WWB")
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", Unique("DANGOTE "))
        ' The house has no master, because the waybill screen needs only the house and its client
        ' here.
        Dim houseId As Integer = TestData.Insert("INSERT INTO norrarix (clientid, HouseBillOfLading) VALUES (@p0, @p1)", client, bl)
        Dim pkg As Integer = TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, NoOfPkgs) VALUES (@p0, @p1, 'CEMENT BAGS', 4)", houseId, client)
        ' All 4 bags are released, so the package is linked to a release for the house.
        TestData.Insert("INSERT INTO outgoingpackages (CargoReleaseNo, PackageID, OutgoingQty) VALUES (@p0, @p1, 4)", "CR" & bl, pkg)
        Using f As New FreightUI.UIWarehouseWaybill
            Answering(Sub() f.Show())
            Dim lv As BrightIdeasSoftware.ObjectListView = Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvPackages")
            ' The test fills the list itself from the house's outgoing packages, so the list
            ' starts with exactly the linked package.
            lv.SetObjects(New LansaVex.outgoingitem().SelectOutGoingPackageByWaybillID(houseId))
            lv.Items(0).Selected = True
            Assert.Empty(Answering(Sub()
                                       ' OnClick is protected, so it is called through reflection
                                       ' to act as a user's click on the selected row.
                                       lv.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lv, {EventArgs.Empty})
                                       ' DoEvents runs whatever the click queued while messages
                                       ' are still being answered, so a message from that queued
                                       ' work also fails the test.
                                       Application.DoEvents()
                                   End Sub))
        End Using
    End Sub

End Class
