' The start page's list of jobs and the SHIPPING REPORTS tab's reports used as a user uses them.
Public Class ListOfJobsTests

    ''' <summary>
    ''' Each client's name is the prefix plus ten hex characters of a fresh GUID, which keeps names
    ''' apart between runs on the same database; the Integer returned is used as the client's id.
    ''' </summary>
    Private Shared Function Client(prefix As String) As Integer
        Return TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", prefix & Guid.NewGuid().ToString("N").Substring(0, 10))
    End Function

    ' A client's BL: a master and the client's house on it; gives the master's BL number.
    Private Shared Function BL(clientId As Integer) As String
        Dim number As String = "BL" & Guid.NewGuid().ToString("N").Substring(0, 10)
        ' The master gets fixed ETA and stamp dates; the expected-shipment test moves one ETA
        ' afterwards.
        Dim master As Integer = TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, Direction, JobType, masterStamp) VALUES (@p0, '2026-03-10', 'Import', 'FULL CONTAINER', '2026-03-05')", number)
        ' The client link lives on this house row, not on the master; the house number is the
        ' master number with "H" appended.
        TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading, JobDescription) VALUES (@p0, @p1, @p2, 'GENERATORS')", master, clientId, number & "H")
        Return number
    End Function

    ''' <summary>
    ''' IgnoreCase and NonPublic let the test reach the form's DataSet property by name, whatever
    ''' its casing or visibility.
    ''' </summary>
    Private Shared Function Table(f As Form, dataset As String, name As String) As DataTable
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.IgnoreCase
        Return CType(f.GetType().GetProperty(dataset, flags).GetValue(f), DataSet).Tables(name)
    End Function

    <Fact>
    Public Sub ListOfJobs_PickingAClientListsThatClientsBLs()
        TestDatabase.Use()
        Dim a As Integer = Client("PICKED "), b As Integer = Client("OTHER ")
        Dim bl1 As String = BL(a), bl2 As String = BL(a), other As String = BL(b)
        Using f As New FreightUI.UIBLSummaries
            Assert.Empty(Answering(Sub() f.Show()))
            Dim c As ComboBox = Ctl(Of ComboBox)(f, "cboClient")
            ' The client is picked by id from the combo's own items, and the change must load the
            ' jobs without showing any message.
            Assert.Empty(Answering(Sub() c.SelectedItem = c.Items.Cast(Of LansaVex.client)().Single(Function(x) x.clientid = a)))
            Dim jobs As DataTable = Table(f, "dsFreight", "dtBLJobSummary")
            ' Both sides are sorted, so only which BLs are listed counts, not their order; the
            ' third BL belongs to the other client and must not appear.
            Assert.Equal({bl1, bl2}.OrderBy(Function(s) s), jobs.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BillOfLading"))).OrderBy(Function(s) s))
        End Using
    End Sub

    <Fact>
    Public Sub ListOfJobs_SearchExpectedShipmentWithoutAClientListsEveryClientsBLStillToArrive()
        TestDatabase.Use()
        Dim coming As String = BL(Client("COMING ")), arrived As String = BL(Client("ARRIVED "))
        ' Moves this BL's ETA five days past the database's current date, while the other keeps
        ' its fixed date from BL.
        TestData.Insert("UPDATE oceanmasters SET ETA = CURDATE() + INTERVAL 5 DAY WHERE BillOfLading = @p0", coming)
        Using f As New FreightUI.UIBLSummaries
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Empty(Answering(Sub() Click(f, "btnExpected")))
            Dim bls As String() = Table(f, "dsFreight", "dtBLJobSummary").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BillOfLading"))).ToArray()
            ' Contains and DoesNotContain are used instead of equality, since BLs seeded by other
            ' tests may also be listed.
            Assert.Contains(coming, bls)
            Assert.DoesNotContain(arrived, bls)
        End Using
    End Sub
End Class
