' Tests the memo, memo-type, memo-comment and reminder screens against the test database. Most
' tests seed their own department, employees, memo types or users, tagged with a suffix taken from
' Ticks so that rows from earlier runs do not match. Several tests write ModMain's Shared globals
' to act as a given employee, department or user. The constructor records every writable public
' Shared field of ModMain, and Dispose writes those values back; xUnit creates a new instance for
' each test and disposes it afterwards, so each test's changes are undone.
Imports System.Reflection
' The memo screen (UIMemos): a memo to one staff member is saved and listed, one without a subject is
' refused; the memo window (UIMemoRpt) opens it and takes a comment, which can be deleted. A reminder
' goes from one user to another (AddReminder, My Reminders, the main window).
Public Class MemoFormTests
    Implements IDisposable

    ' The program's globals (user, rights) as they were before the test, put back after it.
    Private ReadOnly saved As Dictionary(Of FieldInfo, Object) = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetFields(BindingFlags.Public Or BindingFlags.Static).
        Where(Function(x) Not x.IsInitOnly AndAlso Not x.IsLiteral).ToDictionary(Function(x) x, Function(x) x.GetValue(Nothing))

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each kv In saved
            kv.Key.SetValue(Nothing, kv.Value)
        Next
    End Sub

    <Fact>
    Public Sub UIMemos_SavesAMemoForStaffListsItAndTakesAComment()
        TestDatabase.Use()
        ' For Ticks ending in 12345 the tag is "M12345"; it marks the department, both employees,
        ' the memo type and the subject.
        Dim tag As String = "M" & DateTime.Now.Ticks Mod 100000
        Dim dept As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "OPS" & tag)
        Dim sender As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname, deptid) VALUES (@p0, 'SENDER', @p1)", "AMA" & tag, dept)
        TestData.Insert("INSERT INTO employees (employeename, employeelastname, deptid) VALUES (@p0, 'RECEIVER', @p1)", "KOFI" & tag, dept)
        TestData.Insert("INSERT INTO memotypes (memotype, MemoText, MemoText1, DeptID) VALUES (@p0, '', '', @p1)", "GENERAL" & tag, dept)
        Dim main As Type = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain")
        ' The memo is sent as the seeded sender from the seeded department, set through the Shared
        ' globals that Dispose restores.
        main.GetField("myEmployeeID").SetValue(Nothing, sender)
        main.GetField("myDeptId").SetValue(Nothing, dept)
        Dim memoID As Integer
        Using f As New FreightUI.UIMemos
            f.Show()
            ' Save is clicked once before any field is filled; the filled-in memo is saved by the
            ' second click further down.
            Click(f, "btnSaveMemo")
            Dim types As ComboBox = Ctl(Of ComboBox)(f, "cboMemoType")
            types.SelectedIndex = types.FindStringExact("GENERAL" & tag)
            Ctl(Of Control)(f, "txtSubject").Text = "Stock count " & tag
            Ctl(Of Control)(f, "txtMemoNotes").Text = "Count the shed on Friday."
            Ctl(Of Control)(f, "txtAmount").Text = "500"
            Dim depts As ListView = Ctl(Of ListView)(f, "lvDepts")
            For Each item As ListViewItem In depts.Items
                If item.Text = "OPS" & tag Then item.Checked = True
            Next
            Dim staff As ListView = Ctl(Of ListView)(f, "lvStaffNew")
            ' Once the department is checked, the test expects this list to hold just the
            ' department's two seeded employees.
            Assert.Equal(2, staff.Items.Count)
            For Each item As ListViewItem In staff.Items
                If item.Text.StartsWith("KOFI" & tag) Then item.Checked = True
            Next
            ' yes:=True answers the confirmation with Yes, and only that one message may appear
            ' during the save.
            Dim boxes As List(Of String) = Answering(Sub() Click(f, "btnSaveMemo"), yes:=True)
            Assert.Single(boxes)
            ' The new memo's id is read from the form's memoID field, so the memo can be reopened
            ' in the later screens.
            memoID = CInt(f.GetType().GetField("memoID", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f))
            Assert.True(memoID > 0)

            Click(f, "btnRefresh")
            Dim list As ListView = Ctl(Of ListView)(f, "lvResults")
            ' The subject is listed upper-cased in the fifth column (index 4), and exactly one row
            ' must carry it.
            Assert.Equal(1, list.Items.Cast(Of ListViewItem).Count(Function(i) i.SubItems(4).Text = "STOCK COUNT " & tag))
        End Using

        ' Opened again, the memo (which has no table rows) keeps its amount.
        Using f As New FreightUI.UIMemos(memoID)
            f.Show()
            ' The reopened form must show the saved amount of 500.
            Assert.Equal(500D, CDec(Ctl(Of Control)(f, "txtAmount").Text))
        End Using

        Using r As New FreightUI.UIMemoRpt(memoID)
            r.Show()
            ' DoEvents runs pending window messages before the comment is typed.
            Application.DoEvents()
            Ctl(Of Control)(r, "txtMemoComments").Text = "Done " & tag
            Click(r, "btnComment")
            Dim comments As ListView = Ctl(Of ListView)(r, "lvTechnical")
            Assert.Equal(1, comments.Items.Count)
            ' Both sides are upper-cased, so the check does not depend on how the listed comment
            ' is cased.
            Assert.Equal(("Done " & tag).ToUpper(), comments.Items(0).SubItems(1).Text.ToUpper())
        End Using
    End Sub

    <Fact>
    Public Sub UIMemos_RefusesAMemoWithoutASubject()
        TestDatabase.Use()
        Dim tag As String = "S" & DateTime.Now.Ticks Mod 100000
        Dim dept As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "OPS" & tag)
        TestData.Insert("INSERT INTO memotypes (memotype, MemoText, MemoText1, DeptID) VALUES (@p0, '', '', @p1)", "GENERAL" & tag, dept)
        Using f As New FreightUI.UIMemos
            f.Show()
            Click(f, "btnSaveMemo")
            Dim types As ComboBox = Ctl(Of ComboBox)(f, "cboMemoType")
            types.SelectedIndex = types.FindStringExact("GENERAL" & tag)
            Ctl(Of Control)(f, "txtMemoNotes").Text = "Count the shed on Friday."
            ' Without a subject, the confirmation comes first and the refusal second, so the
            ' subject is checked only after the user agrees to save.
            Assert.Equal({"Approve memo: This will save as a new memo.", "FreightUI: Please input Memo Subject"}, Answering(Sub() Click(f, "btnSaveMemo"), yes:=True))
        End Using
    End Sub

    ' A memo type picked in Memo Types (UIMemoType, opened from the memo screen) is deleted.
    <Fact>
    Public Sub UIMemoType_DeletesThePickedMemoType()
        TestDatabase.Use()
        Dim tag As String = "D" & DateTime.Now.Ticks Mod 100000
        Dim dept As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "OPS" & tag)
        TestData.Insert("INSERT INTO memotypes (memotype, MemoText, MemoText1, DeptID) VALUES (@p0, '', '', @p1)", "GENERAL" & tag, dept)
        ' The department global is set to the seeded type's department before Memo Types opens.
        GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetField("myDeptId").SetValue(Nothing, dept)
        Using f As New FreightUI.UIMemoType
            f.Show()
            Dim list As ListView = Ctl(Of ListView)(f, "lvResults")
            list.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "GENERAL" & tag).Selected = True
            ' Selecting an item from code raises no click, so Control.OnClick is invoked to run
            ' the list's click handler before Delete.
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(list, {EventArgs.Empty})
            Answering(Sub() Click(f, "btnDelete"), yes:=True)
            ' The same list object is searched, so the delete must also refresh it.
            Assert.DoesNotContain("GENERAL" & tag, list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        End Using
    End Sub

    ' A comment put on a memo is taken off again (memoComment.deleteMemoComment).
    <Fact>
    Public Sub MemoComment_IsDeletedFromTheMemo()
        TestDatabase.Use()
        ' The memo row is inserted directly with only a subject; the comment refers to it by id.
        Dim memoID As Integer = TestData.Insert("INSERT INTO memos (subject) VALUES ('Stock count')")
        Dim comment As New memoComment With {.Comment = "Done", .Employee = New employee(1), .memo = New memo(memoID)}
        Assert.True(comment.addMemoComment())
        ' A memoComment with id 0, empty text and only the memo set serves as the query for that
        ' memo's comments; exactly one must come back, and that loaded instance is the one
        ' deleted.
        comment = Assert.Single(New memoComment(0, "", Nothing, New memo(memoID), Nothing).SelectMemoComments().Cast(Of memoComment))
        ' deleteMemoComment must return 1 here, and the same query must then find no comments.
        Assert.Equal(1, comment.deleteMemoComment())
        Assert.Empty(New memoComment(0, "", Nothing, New memo(memoID), Nothing).SelectMemoComments())
    End Sub

    ' A reminder goes to another user (not to the sender alone), who sees it in the main window's
    ' count and in My Reminders after logging in.
    <Fact>
    Public Sub AddReminder_SendsAReminderThatTheOtherUserSees()
        TestDatabase.Use()
        ' For Ticks mod 1000000 = 123456 the tag is "123456", added to both usernames and full
        ' names; the repeated @p0 makes the recipient's password equal to its username.
        Dim tag As String = DateTime.Now.Ticks Mod 1000000
        Dim sender As Integer = TestData.Insert("INSERT INTO users (username, password, fullname, usergroup) VALUES (@p0, 'x', @p1, 'Admin')", "ama" & tag, "AMA MENSAH " & tag)
        TestData.Insert("INSERT INTO users (username, password, fullname, usergroup, Admin) VALUES (@p0, @p0, @p1, 'Admin', 1)", "kofi" & tag, "KOFI BOATENG " & tag)
        Dim main As Type = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain")
        ' These globals make the program act as the sender without going through the login form.
        main.GetField("myuserid").SetValue(Nothing, sender)
        main.GetField("myUserName").SetValue(Nothing, "ama" & tag)
        main.GetField("myUserFullName").SetValue(Nothing, "AMA MENSAH " & tag)
        Using f As New FreightUI.AddReminder
            f.Show()
            Ctl(Of Control)(f, "txtRemDetails").Text = "Renew the permit " & tag
            ' Add with no user checked must show only this message.
            Assert.Equal({"FreightUI: Please select person to send the message to"}, Answering(Sub() Click(f, "btnAdd")))
            Ctl(Of ListView)(f, "lvUsers").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "KOFI BOATENG " & tag).Checked = True
            ' Once the other user is checked, Add shows no message and reports success in
            ' lblSaveResults instead.
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save successful", Ctl(Of Label)(f, "lblSaveResults").Text)
        End Using
        ' My Reminders' Edit opens a saved reminder in Edit mode, not as a new one.
        Using f As New FreightUI.AddReminder(1, "Renew the permit " & tag, Date.Today)
            f.Show()
            Assert.Equal("&Edit", Ctl(Of Control)(f, "btnAdd").Text)
        End Using
        Try
            Using login As New FreightUI.LoginForm
                login.Show()
                Ctl(Of TextBox)(login, "txtUsername").Text = "kofi" & tag
                Ctl(Of TextBox)(login, "txtPassword").Text = "kofi" & tag
                ' The recipient logs in with the username typed as the password, matching how that
                ' user was seeded.
                Answering(Sub() Click(login, "btnLogin"))
                Settling()
            End Using
            Dim window As FreightUI.MainForm1 = Application.OpenForms.OfType(Of FreightUI.MainForm1)().Single(Function(m) m.Visible)
            ' The main window's reminder link shows the recipient's count, "1" for the reminder
            ' just sent.
            Assert.Equal("1", Ctl(Of Control)(window, "lnkReminders").Text)
            Using f As New FreightUI.UIMyReminders
                f.Show()
                Settling()
                Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvReminders").Items.Cast(Of ListViewItem))
                ' The row holds the detail text upper-cased, the sender's full name at index 3 and
                ' the status "New" at index 4.
                Assert.Equal({"RENEW THE PERMIT " & tag, "AMA MENSAH " & tag, "New"}, {row.Text, row.SubItems(3).Text, row.SubItems(4).Text})
            End Using
        Finally
            ' Every main window opened by the login is disposed inside Answering, as in the other
            ' login tests, so later tests start without one.
            Answering(Sub()
                          For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is FreightUI.MainForm1).ToList()
                              m.Dispose()
                          Next
                      End Sub)
            Settling()
        End Try
    End Sub
End Class
