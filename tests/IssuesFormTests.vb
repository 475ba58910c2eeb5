' The issue log: an issue entered on UIIssues is listed on UIIssuesList.
Public Class IssuesFormTests

    ''' <summary>
    ''' FindString matches by prefix, ignoring case, and gives −1 when nothing matches, which clears
    ''' the selection; the assert then lists every offered text to show why.
    ''' </summary>
    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
    End Sub

    <Fact>
    Public Sub UIIssues_SavesAnIssueThatTheIssueListShows()
        TestDatabase.Use()
        Dim stamp As String = CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
        TestData.Insert("INSERT INTO issuetypes (issuetype) VALUES (@p0)", "Customs " & stamp)
        TestData.Insert("INSERT INTO priorities (priorityname) VALUES (@p0)", "Urgent " & stamp)
        Using f As New FreightUI.UIIssues
            Assert.Empty(Answering(Sub() f.Show()))
            ' btnAdd is clicked once before the fields are filled and again after; only the second
            ' click is expected to save.
            Click(f, "btnAdd")
            PickItem(f, "cboIssueType", "Customs " & stamp)
            PickItem(f, "cboPriority", "Urgent " & stamp)
            Ctl(Of TextBox)(f, "txtDetails").Text = "Duty query on " & stamp
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblsaveresults").Text)
        End Using
        Using l As New FreightUI.UIIssuesList
            Assert.Empty(Answering(Sub() l.Show()))
            ' The details are listed upper-cased, so the row is found by the upper-case text;
            ' Single fails on a missing or repeated row.
            Dim row As ListViewItem = Ctl(Of ListView)(l, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(3).Text = "DUTY QUERY ON " & stamp)
            ' Type and priority are compared without regard to case, and a new issue's status
            ' reads Open.
            Assert.Equal({("Customs " & stamp).ToUpper, ("Urgent " & stamp).ToUpper, "Open"},
                         {row.SubItems(4).Text.ToUpper, row.SubItems(5).Text.ToUpper, row.SubItems(7).Text})
        End Using
    End Sub

End Class
