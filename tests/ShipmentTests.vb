' Shipment screens: import bills of lading are entered and found again, ex-warehousing entries, BLs tagged to
' departments, a BL taken through the port tracking stages, estimates and quotations, expense requests, arrival
' notes and waybills, marketing contacts and port calls.
Public Class ShipmentTests

    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
    End Sub

    ' A user's click into a control that loads its list when it gets the focus.
    Private Shared Sub Enter(f As Form, name As String)
        GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(Of Control)(f, name), {EventArgs.Empty})
    End Sub

    Private Shared Sub Quietly(action As Action)
        Assert.Empty(Answering(action))
    End Sub

    Private Shared Function Rows(f As Form, list As String) As List(Of ListViewItem)
        Return Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem).ToList()
    End Function

    ' The lookups a full load entry picks from; gives the names used.
    Private Shared Function Lookups() As Dictionary(Of String, String)
        Dim n As New Dictionary(Of String, String) From {{"line", Unique("MAERSK ")}, {"vessel", Unique("MSC ANNA ")}, {"port", Unique("ANTWERP ")},
            {"agent", Unique("BOLLORE ")}, {"ctype", Unique("40HC ")}, {"client", Unique("MELCOM ")}, {"client2", Unique("JUMIA ")}}
        Dim line As Integer = TestData.Insert("INSERT INTO shippinglines (shippinglinename) VALUES (@p0)", n("line"))
        TestData.Insert("INSERT INTO vessels (vesselname, shippinglineid) VALUES (@p0, @p1)", n("vessel"), line)
        TestData.Insert("INSERT INTO ports (portname) VALUES (@p0)", n("port"))
        TestData.Insert("INSERT INTO ports (portname) SELECT 'TEMA' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ports WHERE portname = 'TEMA')")
        TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", n("agent"))
        TestData.Insert("INSERT INTO containertypes (containertypename) VALUES (@p0)", n("ctype"))
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", n("client"))
        TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", n("client2"))
        Return n
    End Function

    ' Enters one import BL on the full load screen, as a user fills it and confirms the save.
    Private Shared Sub EnterBL(f As Form, n As Dictionary(Of String, String), bl As String, container As String, client As String)
        Quietly(Sub() Click(f, "btnAdd"))
        Ctl(Of Control)(f, "txtBillLading").Text = bl
        Ctl(Of Control)(f, "txtContainerNo").Text = container
        PickItem(f, "cboShippingLine", n("line"))
        PickItem(f, "cboVessel", n("vessel"))
        PickItem(f, "cboPortOfLoading", n("port"))
        Enter(f, "cboPortOfDischarge")
        PickItem(f, "cboPortOfDischarge", "TEMA")
        PickItem(f, "cboLoadingForwarder", n("agent"))
        PickItem(f, "cboDestForwarder", n("agent"))
        PickItem(f, "cboContainerType", n("ctype"))
        PickItem(f, "cboConsignee", client)
        PickItem(f, "cboNotify", client)
        Ctl(Of Control)(f, "txtGrossWeight").Text = "2500"
        Ctl(Of Control)(f, "txtDescription").Text = "Frozen fish"
        Dim shown As List(Of String) = Answering(Sub() Click(f, "btnAdd"), yes:=True)
        Assert.StartsWith("BL Confirmation: This will save", Assert.Single(shown))
    End Sub

    <Fact>
    Public Sub FullLoad_EntersTwoImportBLsAndFindsThemByBLContainerAndJobNumber()
        TestDatabase.Use()
        Dim n As Dictionary(Of String, String) = Lookups()
        Dim bl1 As String = Unique("MSKU"), bl2 As String = bl1 & "B"
        Using f As New FreightUI.FullLoad
            Quietly(Sub() f.Show())
            Settling()
            EnterBL(f, n, bl1, "CNT" & bl1, n("client"))
            Assert.Equal(bl1, Assert.Single(Rows(f, "lvResults")).Text)
            Assert.Equal(n("client").ToUpper, Assert.Single(Rows(f, "lvHouse")).SubItems(1).Text.Split("["c)(0).Trim.ToUpper)
            Dim job As String = Ctl(Of Label)(f, "lblJobNumber").Text
            Quietly(Sub() Click(f, "btnExit"))
            EnterBL(f, n, bl2, "CNT" & bl2, n("client2"))
            Quietly(Sub() Click(f, "btnExit"))

            Ctl(Of Control)(f, "txtSearch").Text = bl1
            Quietly(Sub() Click(f, "btnSearch1"))
            Assert.Equal({bl1, bl2}, Rows(f, "lvResults").Select(Function(r) r.Text))
            Ctl(Of Control)(f, "txtSearch").Text = ""
            Ctl(Of Control)(f, "txtSearchContainerNo").Text = "CNT" & bl2
            Quietly(Sub() Click(f, "btnSearch1"))
            Assert.Equal(bl2, Assert.Single(Rows(f, "lvResults")).Text)
            Ctl(Of Control)(f, "txtSearchContainerNo").Text = ""
            Ctl(Of Control)(f, "txtJobNo").Text = job
            Quietly(Sub() Click(f, "btnSearch1"))
            Assert.Equal(bl1, Assert.Single(Rows(f, "lvResults")).Text)
        End Using
    End Sub

End Class
