Imports System.Reflection
' The memo screen (UIMemos): a memo to one staff member is saved and listed; the memo window
' (UIMemoRpt) opens it and takes a comment.
Public Class MemoFormTests

    <Fact>
    Public Sub UIMemos_SavesAMemoForStaffListsItAndTakesAComment()
        TestDatabase.Use()
        Dim tag As String = "M" & DateTime.Now.Ticks Mod 100000
        Dim dept As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "OPS" & tag)
        Dim sender As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname, deptid) VALUES (@p0, 'SENDER', @p1)", "AMA" & tag, dept)
        TestData.Insert("INSERT INTO employees (employeename, employeelastname, deptid) VALUES (@p0, 'RECEIVER', @p1)", "KOFI" & tag, dept)
        TestData.Insert("INSERT INTO memotypes (memotype, MemoText, MemoText1, DeptID) VALUES (@p0, '', '', @p1)", "GENERAL" & tag, dept)
        Dim main As Type = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain")
        main.GetField("myEmployeeID").SetValue(Nothing, sender)
        main.GetField("myDeptId").SetValue(Nothing, dept)
        Dim memoID As Integer
        Using f As New FreightUI.UIMemos
            f.Show()
            Click(f, "btnSaveMemo")
            Dim types As ComboBox = Ctl(Of ComboBox)(f, "cboMemoType")
            types.SelectedIndex = types.FindStringExact("GENERAL" & tag)
            Ctl(Of Control)(f, "txtSubject").Text = "Stock count " & tag
            Ctl(Of Control)(f, "txtMemoNotes").Text = "Count the shed on Friday."
            Dim depts As ListView = Ctl(Of ListView)(f, "lvDepts")
            For Each item As ListViewItem In depts.Items
                If item.Text = "OPS" & tag Then item.Checked = True
            Next
            Dim staff As ListView = Ctl(Of ListView)(f, "lvStaffNew")
            Assert.Equal(2, staff.Items.Count)
            For Each item As ListViewItem In staff.Items
                If item.Text.StartsWith("KOFI" & tag) Then item.Checked = True
            Next
            Dim boxes As List(Of String) = Answering(Sub() Click(f, "btnSaveMemo"), yes:=True)
            Assert.Single(boxes)
            memoID = CInt(f.GetType().GetField("memoID", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f))
            Assert.True(memoID > 0)

            Click(f, "btnRefresh")
            Dim list As ListView = Ctl(Of ListView)(f, "lvResults")
            Assert.Equal(1, list.Items.Cast(Of ListViewItem).Count(Function(i) i.SubItems(4).Text = "STOCK COUNT " & tag))
        End Using

        Using r As New FreightUI.UIMemoRpt(memoID)
            r.Show()
            Application.DoEvents()
            Ctl(Of Control)(r, "txtMemoComments").Text = "Done " & tag
            Click(r, "btnComment")
            Dim comments As ListView = Ctl(Of ListView)(r, "lvTechnical")
            Assert.Equal(1, comments.Items.Count)
            Assert.Equal(("Done " & tag).ToUpper(), comments.Items(0).SubItems(1).Text.ToUpper())
        End Using
    End Sub
End Class
