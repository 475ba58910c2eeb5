' Warehouse and transport screens: a package is received on a house bill of lading and listed, items are
' put in it, a day's trip is logged in the log book and listed, and a house gets its waybill.
Public Class WarehouseFormTests

    Private Shared Function Unique(prefix As String) As String
        ' The prefix keeps values made in the same millisecond apart, such as the BL and client
        ' name of one test.
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' FindString does a prefix match and gives -1 when no item starts with the text, which
        ' clears the selection so the assertion below fails and lists what was offered.
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
    End Sub

    Private Shared Sub Quietly(action As Action)
        ' The step must show no message at all.
        Assert.Empty(Answering(action))
    End Sub

    ' A client's house bill of lading on a master; gives the house id.
    Private Shared Function House(bl As String, client As String) As Integer
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        ' The master's BL is the house BL with "M" added, and the waybill test expects that value
        ' back.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, '2026-12-01')", bl & "M")
        Return TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, clientId, bl)
    End Function

    ' On a machine that writes decimals with a comma, the weight keeps its fraction.
    <Theory>
    <InlineData("en-US", "120")>
    <InlineData("de-DE", "120,5")>
    Public Sub AddPackage_ReceivesAPackageOnAHouseAndListsIt(culture As String, weight As String)
        TestDatabase.Use()
        Dim bl As String = Unique("HBL")
        Dim client As String = Unique("MELCOM ")
        House(bl, client)
        ' The machine's culture is kept so that Finally can put it back for the tests that follow.
        Dim machine As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        Try
            Using f As New FreightUI.AddPackage(True)
                Quietly(Sub() f.Show())
                Ctl(Of Control)(f, "txtBL").Text = bl
                Quietly(Sub() Click(f, "btnBLOK"))
                PickItem(f, "cboHseBL", client)
                ' The button is clicked twice, once before the fields are filled and once after,
                ' and the save result is checked only after the second click.
                Quietly(Sub() Click(f, "btnAddPackage"))
                Ctl(Of Control)(f, "txtDescription").Text = "Television sets"
                Ctl(Of Control)(f, "txtWeight").Text = weight
                Ctl(Of NumericUpDown)(f, "nudNoOfPkgs").Value = 3
                Quietly(Sub() Click(f, "btnAddPackage"))
                Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
                Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)())
                ' The expected weight and the listed weight are both parsed with CDec under the
                ' test's culture, so "120,5" under de-DE compares as 120.5 whatever separator the
                ' list uses.
                Assert.Equal({"TELEVISION SETS", CDec(weight), "3", bl, client.ToUpper},
                             {row.SubItems(2).Text, CDec(row.SubItems(7).Text), row.SubItems(8).Text, row.SubItems(10).Text, row.SubItems(16).Text.ToUpper})
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = machine
        End Try
    End Sub

    <Fact>
    Public Sub AddItems_PutsAnItemInAPackageAndListsIt()
        TestDatabase.Use()
        ' The name is qualified because the local variable house, in VB's case-insensitive naming,
        ' would otherwise be taken for the function House.
        Dim house As Integer = WarehouseFormTests.House(Unique("HBL"), Unique("JUMIA "))
        Dim package As Integer = TestData.Insert("INSERT INTO packages (norrarixid, description) VALUES (@p0, 'CARTON')", house)
        Dim name As String = Unique("LAPTOP ")
        Dim category As String = Unique("ELECTRONICS ")
        ' The category must exist before the form opens so that cboCategories can offer it.
        Quietly(Sub() Assert.True(New itemcategory(0, category).additemcategory()))
        Using f As New FreightUI.AddItems(package, house)
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            ' The item name is typed in rather than picked, so a name new to the list is used.
            Ctl(Of Control)(f, "cboItems").Text = name
            Ctl(Of Control)(f, "txtDescription").Text = "Used laptops"
            Ctl(Of NumericUpDown)(f, "nudQuantity").Value = 4
            PickItem(f, "cboCategories", category)
            Quietly(Sub() Click(f, "btnAdd"))
            Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvItems").Items.Cast(Of ListViewItem)())
            ' Column 0 holds the category and is compared in upper case; the description comes
            ' back upper-cased.
            Assert.Equal({category.ToUpper, "USED LAPTOPS", "4"}, {row.Text.ToUpper, row.SubItems(1).Text, row.SubItems(2).Text})
        End Using
    End Sub

    ' Opened on an item to update it (the update-mode constructor), Update edits that item.
    <Fact>
    Public Sub AddItems_OpenedOnAnItemUpdatesThatItem()
        TestDatabase.Use()
        Dim house As Integer = WarehouseFormTests.House(Unique("HBL"), Unique("JUMIA "))
        Dim package As Integer = TestData.Insert("INSERT INTO packages (norrarixid, description) VALUES (@p0, 'CARTON')", house)
        Dim category As String = Unique("ELECTRONICS ")
        Quietly(Sub() Assert.True(New itemcategory(0, category).additemcategory()))
        Dim item As Integer = TestData.Insert("INSERT INTO items (packageid, itemname, itemdescription, quantity, itemcategory) VALUES (@p0, 'LAPTOP', 'USED LAPTOPS', 4, @p1)", package, category)
        ' The update-mode constructor takes the item's name, description, quantity, category, id
        ' and package.
        Using f As New FreightUI.AddItems("LAPTOP", "USED LAPTOPS", 4, category, item, package)
            Quietly(Sub() f.Show())
            PickItem(f, "cboCategories", category)
            Ctl(Of NumericUpDown)(f, "nudQuantity").Value = 6
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Update Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvItems").Items.Cast(Of ListViewItem)())
            ' Column 3 must hold the id of the item that was inserted, so the update edited that
            ' row and did not add a new one.
            Assert.Equal({category.ToUpper, "USED LAPTOPS", "6", CStr(item)}, {row.Text.ToUpper, row.SubItems(1).Text, row.SubItems(2).Text, row.SubItems(3).Text})
        End Using
        ' The item keeps its name.
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            ' The id is an Integer, so putting it into the SQL text cannot change the query.
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand("SELECT itemname FROM items WHERE itemid = " & item, c)
                ' Only the quantity was changed on the form, so the stored name must still be
                ' LAPTOP.
                Assert.Equal("LAPTOP", CStr(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub LogBookEntry_LogsARoadTripOfAClientAndListsIt()
        TestDatabase.Use()
        Dim client As String = Unique("GUINNESS ")
        Dim reference As String = Unique("WB")
        Dim activity As String = Unique("Delivery ")
        Dim origin As String = Unique("Tema Port ")
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        TestData.Insert("INSERT INTO log_activities (activity) VALUES (@p0)", activity)
        ' The client, activity and origin are inserted first so that the form's combos offer them.
        TestData.Insert("INSERT INTO transportdestination (transportdestination) VALUES (@p0)", origin)
        Using f As New FreightUI.LogBookEntry
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            PickItem(f, "cboCustomers", client)
            PickItem(f, "Cboactivity", activity)
            PickItem(f, "CboOrigin", origin)
            Ctl(Of Control)(f, "txtBilloflading").Text = reference
            Ctl(Of RadioButton)(f, "rbRoad").Checked = True
            Ctl(Of Control)(f, "txtdetails").Text = "Drinks to Kumasi"
            ' The save has to show exactly this one message and no other.
            Assert.Equal({"FreightUI: THIS IS A/AN WAYBILL SHIPMENT"}, Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblsaveresults").Text)
            ' The row is found by the bill of lading reference, because earlier runs may have left
            ' other trips in the list.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = reference)
            Assert.Equal({client.ToUpper, "DRINKS TO KUMASI", origin.ToUpper}, {row.SubItems(3).Text.ToUpper, row.SubItems(5).Text, row.SubItems(15).Text.ToUpper})
        End Using
    End Sub

    <Fact>
    Public Sub UIWaybill_GeneratesAWaybillForAHouseAndListsIt()
        TestDatabase.Use()
        Dim bl As String = Unique("HBL")
        Dim client As String = Unique("KASAPREKO ")
        ' The chain of rows is built here and not through House, because the form's constructor
        ' also needs the client and master ids.
        Dim clientId As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", client)
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA) VALUES (@p0, '2026-12-01')", bl & "M")
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) VALUES (@p0, @p1, @p2)", master, clientId, bl)
        Using f As New FreightUI.UIWaybill(bl, clientId, house, master, client)
            Quietly(Sub() f.Show())
            Ctl(Of Control)(f, "cboDriver").Text = "Kwesi Appiah"
            Ctl(Of Control)(f, "CboCarNumber").Text = "GT 4455-20"
            Ctl(Of Control)(f, "cboPortOfLoading").Text = "Tema"
            Ctl(Of Control)(f, "cboPortOfDischarge").Text = "Kumasi"
            Quietly(Sub() Click(f, "btnGenerateWaybill"))
            Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)())
            ' Column 0 only has to be non-empty, because its value is made when the waybill is
            ' generated.
            Assert.NotEqual("", row.Text)
            ' Column 2 is compared by its first word, the house BL; column 9 holds the house id.
            Assert.Equal({bl & "M", bl, "KWESI APPIAH", "GT 4455-20", house.ToString},
                         {row.SubItems(1).Text, row.SubItems(2).Text.Split(" "c)(0), row.SubItems(4).Text.ToUpper, row.SubItems(5).Text, row.SubItems(9).Text})
            ' Once the waybill is generated, its button is disabled.
            Assert.False(Ctl(Of Button)(f, "btnGenerateWaybill").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AddPackage_AllPackagesListsEveryPackageOfTheClient()
        TestDatabase.Use()
        Dim bl As String = Unique("HBL")
        Dim client As String = Unique("CHIRANO ")
        Dim house As Integer = WarehouseFormTests.House(bl, client)
        ' A second house copies the first one's master and client, so both belong to the same
        ' client under different BLs.
        Dim other As Integer = TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading) SELECT oceanmasterid, clientid, @p0 FROM norrarix WHERE norrarixid = @p1", bl & "B", house)
        ' One DRUMS package is put on each of the two houses.
        TestData.Insert("INSERT INTO packages (norrarixid, clientid, description) SELECT norrarixid, clientid, 'DRUMS' FROM norrarix WHERE norrarixid IN (@p0, @p1)", house, other)
        Using f As New FreightUI.AddPackage(True)
            Quietly(Sub() f.Show())
            Ctl(Of Control)(f, "txtBL").Text = bl
            Quietly(Sub() Click(f, "btnBLOK"))
            PickItem(f, "cboHseBL", client)
            ' Before the box is ticked, only the package of the house that was picked is listed.
            Assert.Single(Ctl(Of ListView)(f, "lvResults").Items)
            ' Ticking the box runs its CheckedChanged handling, so it is done inside Quietly.
            Quietly(Sub() Ctl(Of CheckBox)(f, "chkbxAllPackages").Checked = True)
            ' Both houses' BLs are sorted, so their order in the list does not matter.
            Assert.Equal({bl, bl & "B"}, Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(10).Text).OrderBy(Function(t) t))
        End Using
    End Sub

    <Fact>
    Public Sub UISelectWarehseOutgoingPackages_ReleasesAPackageThatTheOutgoingListShows()
        TestDatabase.Use()
        Dim bl As String = Unique("HBL")
        Dim house As Integer = WarehouseFormTests.House(bl, Unique("KOSMOS "))
        Dim shed As Integer = TestData.Insert("INSERT INTO warehouses (warehousename) VALUES (@p0)", Unique("SHED "))
        ' The package has 5 pieces, all 5 still left, and sits in the shed created above.
        TestData.Insert("INSERT INTO packages (norrarixid, clientid, description, NoOfPkgs, PkgQtyLeft, WarehouseID) SELECT norrarixid, clientid, 'PIPES', 5, 5, @p1 FROM norrarix WHERE norrarixid = @p0", house, shed)
        ' An employee is inserted so that cboAuthorizedBy has an entry at index 0.
        TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES ('YAW', @p0)", Unique("ASANTE"))
        Dim release As String = Unique("CR")
        Using f As New FreightUI.UISelectWarehseOutgoingPackages
            Quietly(Sub() f.Show())
            Dim houses As ComboBox = Ctl(Of ComboBox)(f, "cboHouse")
            ' The house is picked by its id and not by text, and Single fails if it is listed
            ' twice.
            houses.SelectedItem = houses.Items.Cast(Of norrarix).Single(Function(n) n.norrarixid = house)
            Quietly(Sub() Click(f, "btnLoad"))
            Ctl(Of ListView)(f, "lvResults").Items(0).Checked = True
            Ctl(Of Control)(f, "txtReleaseNo").Text = release
            Ctl(Of ComboBox)(f, "cboAuthorizedBy").SelectedIndex = 0
            Quietly(Sub() Click(f, "btnRelease"))
            Assert.Equal("1 Package(s) Released", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Once released, the package leaves the list because nothing is left of it to release.
            Assert.Empty(Ctl(Of ListView)(f, "lvResults").Items)
        End Using
        Using f As New FreightUI.UIOutgoingPackages
            Quietly(Sub() f.Show())
            ' The outgoing list is searched by the release number entered on the first form.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = release)
            ' All 5 pieces went out, so column 5 shows 5.
            Assert.Equal({"PIPES", "5"}, {row.SubItems(1).Text, row.SubItems(5).Text})
        End Using
    End Sub

    ' Opened on a saved invoice, its lines show as lines added on the screen do: the totals add their amounts and
    ' taxes, and a line keeps its quantity.
    <Fact>
    Public Sub UIWarehouseInvoice_OpenedOnASavedInvoiceTotalsItsLines()
        TestDatabase.Use()
        Dim bl As String = Unique("WHI")
        Dim house As Integer = WarehouseFormTests.House(bl, Unique("GHACEM "))
        Dim charge As Integer = TestData.Insert("INSERT INTO charges (chargename, rate) VALUES (@p0, 50)", Unique("SHELF RENT "))
        Dim inv As Integer = TestData.Insert("INSERT INTO clientinvoices (houseid, clientid, invoicenumber) SELECT norrarixid, clientid, @p1 FROM norrarix WHERE norrarixid = @p0", house, "INV" & bl)
        ' The two lines are 100 plus 15 tax at a quantity of 2, and 50 with no tax at a quantity
        ' of 1.
        TestData.Insert("INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargetype, chargeamount, chargetax, ChargeRate, Qty, houseid) VALUES (@p0, @p1, 'c', 100, 15, 50, 2, @p2), (@p0, @p1, 'c', 50, 0, 50, 1, @p2)", inv, charge, house)
        Using f As New FreightUI.UIWarehouseInvoice(house, bl, inv, "GHACEM", Date.Today, "INV" & bl, 0)
            Answering(Sub() f.Show())
            ' The expected totals are 100 + 50 = 150 in amount, 15 + 0 = 15 in tax and 150 + 15 =
            ' 165 in all.
            Assert.Equal({150D, 15D, 165D}, {"txtInvoiceamount", "txtInvoiceTax", "txtTotalInvoiceAmount"}.Select(Function(c) CDec(Ctl(Of Control)(f, c).Text)))
            ' The first listed line is expected to be the quantity-2 line, which was inserted
            ' first.
            Assert.Equal(2D, CDec(Ctl(Of ListView)(f, "lvResults").Items(0).SubItems(2).Text))
        End Using
    End Sub

End Class
