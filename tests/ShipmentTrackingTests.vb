' Shipment tracking (second half): a house's own tracking events added, edited and deleted on Add/Edit Tracking.
Public Class ShipmentTrackingTests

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
        Dim was As Object = group.GetValue(Nothing)
        group.SetValue(Nothing, "Admin")
        Try
            Using f As New FreightUI.AddEditTracking(bl, house, master)
                Answering(Sub() f.Show())
                Click(f, "btnAdd")
                Dim cbo As ComboBox = Ctl(Of ComboBox)(f, "cbotrackevents")
                cbo.SelectedIndex = cbo.FindStringExact(ev)
                Ctl(Of Control)(f, "txtEventStatus").Text = "ARRIVED"
                Ctl(Of Control)(f, "txtDetails").Text = "Vessel at berth 3"
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
                Dim lv As ListView = Ctl(Of ListView)(f, "lvResults")
                Assert.Equal("ARRIVED", Assert.Single(lv.Items.Cast(Of ListViewItem)).SubItems(1).Text)

                lv.Items(0).Selected = True
                f.GetType().GetMethod("lvResults_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {lv, EventArgs.Empty})
                Click(f, "btnAdd")
                Ctl(Of Control)(f, "txtEventStatus").Text = "DISCHARGED"
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
                Assert.Equal("DISCHARGED", Assert.Single(lv.Items.Cast(Of ListViewItem)).SubItems(1).Text)

                lv.Items(0).Selected = True
                f.GetType().GetMethod("lvResults_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {lv, EventArgs.Empty})
                Assert.Single(Answering(Sub() Click(f, "btnDelete"), yes:=True))
                Assert.Empty(lv.Items)
            End Using
        Finally
            group.SetValue(Nothing, was)
        End Try
    End Sub
End Class
