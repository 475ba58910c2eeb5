' The employee screen (UIEmployeeNew): a new employee is saved, shows in the employee list and is
' found by a search; clicked in the list, it shows its own details and exams, and selected exams are deleted.
Imports MySql.Data.MySqlClient
Public Class EmployeeFormTests

    <Fact>
    Public Sub UIEmployeeNew_SavesANewEmployeeAndListsIt()
        TestDatabase.Use()
        ' Mod binds before &, so the suffix is the tick count's last five digits: ticks ending in
        ' 123456 give 23456. The seeded department, staff type and position, and the ID number,
        ' all carry this name, so the picks and the search below match only this run's rows.
        Dim name As String = "KOFI" & DateTime.Now.Ticks Mod 100000
        TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "OPS" & name)
        TestData.Insert("INSERT INTO employeestafftypes (employeeStaffType) VALUES (@p0)", "PERM" & name)
        TestData.Insert("INSERT INTO employeepositions (employeeposition) VALUES (@p0)", "CLERK" & name)
        Using f As New FreightUI.UIEmployeeNew
            f.Show()
            Dim list As ListView = Ctl(Of ListView)(f, "lvAllEmployees")
            ' The count is taken before the first click, so the save can be shown to add exactly
            ' one row.
            Dim before As Integer = list.Items.Count
            ' The first btnAdd click starts a new entry, and the second click, after the fields
            ' are filled, saves it.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtLastname").Text = "MENSAH"
            Ctl(Of Control)(f, "txtAddress").Text = "P.O. Box 1"
            Ctl(Of Control)(f, "txtCity").Text = "Tema"
            Ctl(Of Control)(f, "txtPhone").Text = "0244000000"
            ' Pick uses an exact-text lookup. A name that is missing leaves the box unselected
            ' rather than throwing.
            Pick(Ctl(Of ComboBox)(f, "cboTitle"), "CLERK" & name)
            Pick(Ctl(Of ComboBox)(f, "cboDepartment"), "OPS" & name)
            Pick(Ctl(Of ComboBox)(f, "cboStaffType"), "PERM" & name)
            Ctl(Of Control)(f, "txtIDNo").Text = "GHA-" & name
            Dim boxes As List(Of String) = Answering(Sub() Click(f, "btnAdd"))
            Assert.Empty(boxes)
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Equal(before + 1, list.Items.Count)

            Ctl(Of TextBox)(f, "txtSearcher").Text = name
            Click(f, "btnLoadAll")
            ' With the unique name in the search box, reloading must narrow the list to this one
            ' employee.
            Assert.Equal(1, list.Items.Count)

            ' Two stored exams of the new employee and one of another; clicking the new employee
            ' shows its details (the save had cleared the ID box) and exams; both exams are then
            ' selected and deleted.
            Dim lv As Object = list
            ' The ListView is held as Object, so SelectedObject and Objects resolve at run time.
            ' Single fails unless exactly one employee object is listed.
            lv.SelectedObject = CType(lv.Objects, IEnumerable).Cast(Of employee)().Single()
            Dim id As Integer = lv.SelectedObject.employeeid
            ' This second employee's exam is the control case and must still be stored after the
            ' delete.
            Dim other As Integer = TestData.Insert("INSERT INTO employees (employeename) VALUES (@p0)", "AMA" & name)
            For Each owner As Integer In {id, id, other}
                TestData.Insert("INSERT INTO employeeacademics (AcademicEmployeeID, ExamBody, Examtitle, ExamResult) VALUES (@p0, 'WAEC', 'WASSCE', 'PASS')", owner)
            Next
            ' OnClick is protected, so it is found with NonPublic binding and invoked as a user's
            ' click on the selected row.
            list.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(list, {EventArgs.Empty})
            Assert.Empty(Settling())
            Assert.Equal("GHA-" & name, Ctl(Of TextBox)(f, "txtIDNo").Text)
            Dim exams As DataGridView = Ctl(Of DataGridView)(f, "dgvAcademic")
            ' The grid's blank new-row placeholder is left out, so 2 means exactly the two exams
            ' seeded for this employee.
            Assert.Equal(2, exams.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' The current cell is moved first because moving it can change the selection. Both
            ' rows are selected afterwards, so the delete sees two rows.
            exams.CurrentCell = exams.Rows(0).Cells(0)
            exams.Rows(0).Selected = True
            exams.Rows(1).Selected = True
            Assert.Empty(Answering(Sub() Ctl(Of ContextMenuStrip)(f, "cmuExams").Items("tsDeleteExams").PerformClick(), True))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM employeeacademics WHERE AcademicEmployeeID = @p0", id)))
            ' Zero rows for the new employee and one for the other show that only the selected
            ' employee's exams were removed.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM employeeacademics WHERE AcademicEmployeeID = @p0", other)))
        End Using
    End Sub

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Sub Pick(box As ComboBox, text As String)
        ' FindStringExact returns -1 when no item has exactly this text, which leaves the box with
        ' no selection.
        box.SelectedIndex = box.FindStringExact(text)
    End Sub

End Class
