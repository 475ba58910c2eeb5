' Sets up consolidation import masters and house BLs, then writes duty-stage (trackingboe) or
' delivery-stage (trackingrelease) rows stamped with the current time. Each test opens a screen,
' presses Refresh and reads house BL numbers straight out of the form's DataSet tables, one table
' per tab. One test switches ModMain's Consolidation, Import and Export flags and puts the old
' values back afterwards. A millisecond tag keeps each run's BL numbers apart from earlier runs.
Imports System.Reflection
' The start page's "Current Updates" (stages entered in a period, tab by tab) and "View New BL Entries" screens.
Public Class ClearingUpdateTests

    ' A consolidation import house BL of a new client under a master entered today; gives its norrarixid.
    Private Shared Function HouseBL(hbl As String, Optional etaDaysAgo As Integer = 30) As Integer
        Dim c As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "CLIENT " & hbl)
        ' The master's bill of lading and container number are both "M" & hbl, and its ETA is
        ' etaDaysAgo days before today.
        Dim m As Integer = TestData.Insert("INSERT INTO oceanmasters (ETA, BillOfLading, ContainerNumber, JobType, Direction) VALUES (CURDATE() - INTERVAL @p1 DAY, @p0, @p0, 'CONSOLIDATION', 'Import')", "M" & hbl, etaDaysAgo)
        Return TestData.Insert("INSERT INTO norrarix (oceanmasterid, clientid, HouseBillOfLading, JobDescription) VALUES (@p0, @p1, @p2, 'BALES')", m, c, hbl)
    End Function

    Private Shared Function Houses(f As Form, table As String) As String()
        ' The flags find dsFreight whatever its access level or letter case; a missing property
        ' makes GetValue throw on Nothing.
        Dim ds As DataSet = CType(f.GetType().GetProperty("dsFreight", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(f), DataSet)
        Return ds.Tables(table).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("housebilloflading"))).ToArray()
    End Function

    <Fact>
    Public Sub CurrentUpdatesShowsTodaysDutyAndDeliveryStagesOnTheirTabs()
        TestDatabase.Use()
        ' Unlike a zero-padded tag, this one can be shorter than seven digits.
        Dim tag As String = CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
        Dim duty As Integer = HouseBL("HD" & tag)
        Dim deliv As Integer = HouseBL("HV" & tag)
        TestData.Insert("INSERT INTO trackingboe (norrarixid, billofentrynumber, DutyAmount, DutyPaid, DateUpdated) VALUES (@p0, 'BOE1', 500, 1, NOW())", duty)
        TestData.Insert("INSERT INTO trackingrelease (norrarixid, delivered, datedelivered, DateUpdated) VALUES (@p0, 1, NOW(), NOW())", deliv)
        Using f As New FreightUI.UICurrentClearingUpdate
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            ' Each house must appear only on its own stage's tab.
            Assert.Contains("HD" & tag, Houses(f, "dtBLJobSummaryBOE"))
            Assert.DoesNotContain("HV" & tag, Houses(f, "dtBLJobSummaryBOE"))
            Assert.Contains("HV" & tag, Houses(f, "dtBLJobSummaryDelivery"))
            Assert.DoesNotContain("HD" & tag, Houses(f, "dtBLJobSummaryDelivery"))
        End Using
    End Sub

    <Fact>
    Public Sub CurrentUpdatesShowsTheDutyStageForAUserWithConsolidationAndImportRights()
        TestDatabase.Use()
        Dim tag As String = CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
        Dim duty As Integer = HouseBL("HD" & tag)
        ' A second house with today's ETA and no duty row, which must stay off the duty tab.
        HouseBL("HI" & tag, 0)
        TestData.Insert("INSERT INTO trackingboe (norrarixid, billofentrynumber, DutyAmount, DutyPaid, DateUpdated) VALUES (@p0, 'BOE1', 500, 1, NOW())", duty)
        Dim m As Type = GetType(FreightUI.UICurrentClearingUpdate).Assembly.GetType("FreightUI.ModMain")
        Dim flags() As FieldInfo = {m.GetField("Consolidation"), m.GetField("Import"), m.GetField("Export")}
        ' The old values are saved so the Finally block can restore them whatever the assertions
        ' do.
        Dim before() As Object = flags.Select(Function(x) x.GetValue(Nothing)).ToArray()
        Try
            flags(0).SetValue(Nothing, True) : flags(1).SetValue(Nothing, True) : flags(2).SetValue(Nothing, False)
            Using f As New FreightUI.UICurrentClearingUpdate
                Assert.Empty(Answering(Sub() f.Show()))
                Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
                Assert.Contains("HD" & tag, Houses(f, "dtBLJobSummaryBOE"))
                Assert.DoesNotContain("HI" & tag, Houses(f, "dtBLJobSummaryBOE"))
            End Using
        Finally
            For i As Integer = 0 To 2 : flags(i).SetValue(Nothing, before(i)) : Next
        End Try
    End Sub

    <Fact>
    Public Sub NewBLEntriesListsTheBLsEnteredToday()
        TestDatabase.Use()
        Dim tag As String = CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
        HouseBL("HN" & tag)
        Using f As New FreightUI.UIBLEntrySummary
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.Empty(Answering(Sub() Click(f, "btnRefresh")))
            Assert.Contains("HN" & tag, Houses(f, "dtBLJobSummaryInitial"))
        End Using
    End Sub
End Class
