' EXPORT and TRANSPORT tabs: activities and bookings are logged, booked containers are placed in a shipyard, transport
' is invoiced and paid, vehicles and trips are recorded, and the transport reports read back what was entered.
Public Class ExportTransportTests

    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo)
    End Sub

    Private Shared Function Rows(f As Form, list As String) As ListViewItem()
        Return Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem)().ToArray()
    End Function

    Private Shared Function Table(f As Form, data As String, name As String) As DataRow()
        Dim ds As DataSet = CType(f.GetType().GetProperty(data, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(f), DataSet)
        Return ds.Tables(name).Rows.Cast(Of DataRow)().ToArray()
    End Function

    ' Runs a step and answers each message box it shows with OK (FormDriver.Answering answers only Yes).
    Private Shared Sub Confirming(action As Action)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(b) b.GetType().Name = "MessageBoxForm").ToList()
                                   Dim ok As Button = box.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK" OrElse b.Text.Replace("&", "") = "Yes")
                                   If ok IsNot Nothing Then ok.PerformClick() Else box.Close()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Activity_AddsAnActivityOfASeededTypeThatTheLogBookOffers()
        TestDatabase.Use()
        Dim name As String = Unique("Empty Booking ")
        Using f As New FreightUI.Activity
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            Pick(f, "cboActivityType", "EXPORT")
            Ctl(Of Control)(f, "txtActivity").Text = name
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Contains(Rows(f, "lvResults"), Function(i) i.Text = name.ToUpper AndAlso i.SubItems(1).Text = "EXPORT")
        End Using
        Using f As New FreightUI.LogBookEntry
            Answering(Sub() f.Show())
            Pick(f, "Cboactivity", name.ToUpper)
        End Using
    End Sub

    <Fact>
    Public Sub BookingList_PlacesABookedContainerInAShipyardThatTheShipyardAndShippingActivitiesShow()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "COCOBOD " & tag)
        Dim log As Integer = TestData.Insert("INSERT INTO logbook (logDate, ClientID, Billoflading, logActivity) SELECT CURDATE(), @p0, @p1, activityid FROM log_activities WHERE activitytype = 'EXPORT' LIMIT 1", client, "BK" & tag)
        TestData.Insert("INSERT INTO bookings (logid, NumberBooked, BookingDate) VALUES (@p0, 2, CURDATE())", log)
        TestData.Insert("INSERT INTO companyyards (yardname, ShipYard) VALUES (@p0, 1)", "GOLDEN JUBILEE " & tag)
        TestData.Insert("INSERT INTO containertypes (containertypename) VALUES (@p0)", "20FT " & tag)
        Using f As New FreightUI.UIExportContainerDetails
            Answering(Sub() f.Show())
            Settling()
            Dim booked As Object = Ctl(Of Control)(f, "lvBookedContainers")
            Assert.Contains(CType(booked.Objects, IEnumerable).Cast(Of LogBook)(), Function(l) l.LogID = log)
        End Using
        Using f As New FreightUI.UITransportContainers(0, "BK" & tag, client, log)
            Answering(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtContainerNo").Text = "GESU" & tag
            Dim types As ComboBox = Ctl(Of ComboBox)(f, "cboContainerType")
            types.SelectedIndex = types.FindString("20FT " & tag)
            Assert.Equal(New String() {}, Answering(Sub() Click(f, "btnAdd")).ToArray())
        End Using
        Using f As New FreightUI.UIBookingList
            Answering(Sub() f.Show())
            Rows(f, "lvResults").Single(Function(i) i.SubItems(2).Text = "GESU" & tag).Checked = True
            Pick(f, "cboDestYard", "GOLDEN JUBILEE " & tag)
            Pick(f, "cboCustomers", "COCOBOD " & tag)
            Confirming(Sub() Click(f, "btnAdd"))
            Assert.DoesNotContain(Rows(f, "lvResults"), Function(i) i.SubItems(2).Text = "GESU" & tag)
        End Using
        Using f As New FreightUI.UIShipYardContainers
            Answering(Sub() f.Show())
            Dim row As ListViewItem = Rows(f, "lvResults").Single(Function(i) i.SubItems(1).Text = "GESU" & tag)
            Assert.Equal("GOLDEN JUBILEE " & tag, row.Text)
        End Using
    End Sub
End Class
