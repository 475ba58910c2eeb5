' Leave through LansaVex: a request is saved, listed for the employee, then approved and
' authorized.
Public Class LeaveTests

    <Fact>
    Public Sub EmployeeLeave_IsRequestedApprovedAndAuthorized()
        TestDatabase.Use()
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'BOATENG')", "L" & DateTime.Now.Ticks Mod 100000)
        Dim leave As New employeeLeave(0, New employee(emp), 5, New Date(2030, 3, 2), New Date(2030, 3, 8), New User(1), "Family visit", New employee(0),
                                       pExcuseType:="ANNUAL", pContactNumber:="0200000000", pResumeDate:=New Date(2030, 3, 9), pReliever:=New employee(0))
        Assert.True(leave.addemployeeLeave())

        Dim listed As employeeLeave = leave.selectemployeeLeave().Cast(Of employeeLeave).Single()
        Assert.Equal("PENDING", listed.Status)
        Assert.Equal(New Date(2030, 3, 8), listed.LeaveEnd)
        Assert.Equal(5, CInt(listed.noOfDays))

        listed.approvedBy = New employee(emp)
        Assert.True(listed.ApproveLeave())
        Assert.Equal("APPROVED", leave.selectemployeeLeave().Cast(Of employeeLeave).Single().Status)
        listed.AuthorizedBy = New employee(emp)
        Assert.True(listed.AuthorizeLeave())
        Assert.Equal("AUTHORIZED", leave.selectemployeeLeave().Cast(Of employeeLeave).Single().Status)
    End Sub

    ' The days Set Leave Days keeps for a position's ANNUAL leave are the leave screen's allowance for PAID ANNUAL LEAVE:
    ' a leave within them is not refused.
    <Fact>
    Public Sub UILeaveManagement_FindsTheDaysSetForThePositionOfTheLeavePicked()
        TestDatabase.Use()
        Dim name As String = "L" & DateTime.Now.Ticks Mod 100000
        AnnualClerk(name)
        Dim hr As Reflection.FieldInfo = GetType(FreightUI.UILeaveManagement).Assembly.GetType("FreightUI.ModMain").GetField("Hr")
        hr.SetValue(Nothing, True)
        Try
            Using f As New FreightUI.UILeaveManagement
                Answering(Sub() f.Show())
                PickEmployee(f, name)
                Assert.Equal("21", Ctl(Of Control)(f, "lblMaxDays").Text)
                Dim leaveEnd As DateTimePicker = Ctl(Of DateTimePicker)(f, "dtpLeaveEndDate")
                Assert.Empty(Answering(Sub() leaveEnd.Value = Ctl(Of DateTimePicker)(f, "dtpLeaveDate").Value.AddDays(4)))
            End Using
        Finally
            hr.SetValue(Nothing, False)
        End Try
    End Sub

    ' A PAID ANNUAL LEAVE taken counts against the ANNUAL days Set Leave Days keeps, on the leave reports' pages
    ' Staff Leave Taken and Staff Not Gone on Leave.
    <Fact>
    Public Sub LeaveReports_CountTheLeaveTakenUnderTheLeaveScreensName()
        TestDatabase.Use()
        Dim name As String = "L" & DateTime.Now.Ticks Mod 100000
        Dim emp As Integer = AnnualClerk(name)
        TestData.Insert("INSERT INTO employeeleaves (employeeid, ExcuseType, NoOfDays, LeaveDate, Status) VALUES (@p0, 'PAID ANNUAL LEAVE', 5, CURDATE(), 'AUTHORIZED')", emp)
        Using f As New FreightUI.UIEmployeeLeaveTimeTableRpt
            f.Show()
            Dim ds As DataSet = CType(f.GetType().GetProperty("dsHr", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), DataSet)
            Assert.Contains(ds.Tables("dtLeaveTaken").Rows.Cast(Of DataRow), Function(r) CStr(r("empName")) = name AndAlso CStr(r("LeaveType")) = "ANNUAL" AndAlso CInt(r("DaysAccrued")) = 5)
            Assert.Contains(ds.Tables("dtLeaveNotTaken1").Rows.Cast(Of DataRow), Function(r) CStr(r("employeeName")) = name AndAlso CStr(r("LeaveType")) = "ANNUAL" AndAlso CInt(r("DaysLeft")) = 16)
        End Using
    End Sub

    ' Going on leave next week, on the leave reports: next week runs from the coming Monday to the Sunday after it, so a
    ' leave authorized to start on that Sunday is listed (whatever today's weekday).
    <Fact>
    Public Sub LeaveReports_ListTheLeaveStartingOnNextWeeksSundayAsGoingOnLeave()
        TestDatabase.Use()
        Dim name As String = "L" & DateTime.Now.Ticks Mod 100000
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'ASANTE')", name)
        Dim sunday As Date = Date.Today.AddDays(13 - (Date.Today.DayOfWeek + 6) Mod 7)
        TestData.Insert("INSERT INTO employeeleaves (employeeid, ExcuseType, NoOfDays, LeaveDate, Status) VALUES (@p0, 'CASUAL LEAVE', 1, @p1, 'AUTHORIZED')", emp, sunday)
        Using f As New FreightUI.UIEmployeeLeaveTimeTableRpt
            f.Show()
            Dim ds As DataSet = CType(f.GetType().GetProperty("dsHr", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), DataSet)
            Assert.Contains(ds.Tables("dtEmployeesGoingOnLeave").Rows.Cast(Of DataRow), Function(r) CStr(r("employeename")) = name)
        End Using
    End Sub

    ' The allowance of a new leave of another employee is looked up, then the last leave listed is clicked and
    ' authorized: its days are kept, and listed on the Leave TimeTable, under its own employee, type and dates.
    <Fact>
    Public Sub UILeaveManagement_AuthorizesTheLeaveClickedForItsOwnEmployee()
        TestDatabase.Use()
        Dim name As String = "L" & DateTime.Now.Ticks Mod 100000
        AnnualClerk(name)
        Dim kofi As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'MENSAH')", "K" & name)
        ' Later than any other leave, so it is listed last.
        Dim leaveDate As New Date(2099, 12, 7), leaveEnd As New Date(2099, 12, 10)
        TestData.Insert("INSERT INTO employeeleaves (employeeid, ExcuseType, NoOfDays, LeaveDate, LeaveEnd, Status) VALUES (@p0, 'PAID ANNUAL LEAVE', 4, @p1, @p2, 'APPROVED')", kofi, leaveDate, leaveEnd)
        Dim modMain As Type = GetType(FreightUI.UILeaveManagement).Assembly.GetType("FreightUI.ModMain")
        modMain.GetField("Hr").SetValue(Nothing, True)
        modMain.GetField("GM").SetValue(Nothing, True)
        Try
            Using f As New FreightUI.UILeaveManagement
                Answering(Sub() f.Show())
                PickEmployee(f, name)
                Dim pending As Object = Ctl(Of Control)(f, "lvPending1")
                pending.SelectedObject = CType(pending.Objects, IEnumerable).Cast(Of Object).Last()
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(pending, {EventArgs.Empty})
                Settling()
                Assert.Equal({"Authorized"}, Answering(Sub() Click(f, "btnAuthorize")).Select(Function(m) m.Split(":"c).Last().Trim()))
            End Using
        Finally
            modMain.GetField("Hr").SetValue(Nothing, False)
            modMain.GetField("GM").SetValue(Nothing, False)
        End Try
        Using f As New FreightUI.UIEmployeeLeaveTimeTableRpt
            f.Show()
            Ctl(Of DateTimePicker)(f, "dtpDateFrom").Value = leaveDate
            Ctl(Of DateTimePicker)(f, "dtpDateTo").Value = leaveEnd.AddDays(10)
            Click(f, "btnOK")
            Dim ds As DataSet = CType(f.GetType().GetProperty("dsHr", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), DataSet)
            Dim days As DataRow() = ds.Tables("dtLeaveTimeTable").Select()
            Assert.Equal({"7", "8", "9", "10"}, days.Select(Function(r) CStr(r("Days"))))
            Assert.All(days, Sub(r) Assert.Equal({CStr(kofi), "PAID ANNUAL LEAVE"}, {CStr(r("EmployeeID")), CStr(r("LeaveType"))}))
        End Using
    End Sub

    ' A department head files a leave for an employee of his department: he is kept as its approver.
    <Fact>
    Public Sub UILeaveManagement_KeepsTheHeadAsApproverOfALeaveHeFilesForHisStaff()
        TestDatabase.Use()
        Dim name As String = "L" & DateTime.Now.Ticks Mod 100000
        Dim head As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'MENSAH')", "H" & name)
        Dim dept As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname, DeptHeadID) VALUES (@p0, @p1)", name, head)
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname, deptid) VALUES (@p0, 'OWUSU', @p1)", name, dept)
        Dim modMain As Type = GetType(FreightUI.UILeaveManagement).Assembly.GetType("FreightUI.ModMain")
        Dim before As Object() = {modMain.GetField("myEmployeeID").GetValue(Nothing), modMain.GetField("myDeptId").GetValue(Nothing)}
        modMain.GetField("myEmployeeID").SetValue(Nothing, head)
        modMain.GetField("myDeptId").SetValue(Nothing, dept)
        modMain.GetField("DeptHead").SetValue(Nothing, True)
        Try
            Using f As New FreightUI.UILeaveManagement
                Answering(Sub() f.Show())
                PickEmployee(f, name)
                Dim link As LinkLabel = Ctl(Of LinkLabel)(f, "lnkAddLeave")
                Answering(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(Nothing)}), yes:=True)
            End Using
        Finally
            modMain.GetField("myEmployeeID").SetValue(Nothing, before(0))
            modMain.GetField("myDeptId").SetValue(Nothing, before(1))
            modMain.GetField("DeptHead").SetValue(Nothing, False)
        End Try
        Dim saved As employeeLeave = New employeeLeave(0, New employee(emp)).selectemployeeLeave().Cast(Of employeeLeave).Single()
        Assert.Equal(head, saved.approvedBy.employeeid)
    End Sub

    ' Picks OWUSU, name on the leave screen as a user does: the allowance of a new leave of that employee is looked up.
    Private Shared Sub PickEmployee(f As Form, name As String)
        Dim employees As ComboBox = Ctl(Of ComboBox)(f, "cboEmployees")
        employees.SelectedIndex = employees.FindString("OWUSU, " & name)
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(employees, {EventArgs.Empty})
    End Sub

    ' An employee OWUSU, name, of a new position class that Set Leave Days gives 21 ANNUAL days.
    Private Shared Function AnnualClerk(name As String) As Integer
        Dim position As Integer = TestData.Insert("INSERT INTO employeepositionclassifications (positionclassificationname) VALUES (@p0)", name)
        TestData.Insert("INSERT INTO employeeleaveentitlement (EndDuration, PositionClassificationID, NoOfDays, LeaveType) VALUES (5, @p0, 21, 'ANNUAL')", position)
        Return TestData.Insert("INSERT INTO employees (employeename, employeelastname, ClassificationID) VALUES (@p0, 'OWUSU', @p1)", name, position)
    End Function

    ' A sick leave's end date is set, then its start date is picked before that end: its days are counted in calendar
    ' days, weekends included, as picking the end date counts them.
    <Fact>
    Public Sub UILeaveManagement_CountsASickLeavesCalendarDaysWhenItsStartIsPicked()
        TestDatabase.Use()
        Dim name As String = "L" & DateTime.Now.Ticks Mod 100000
        SickClerk(name)
        Dim hr As Reflection.FieldInfo = GetType(FreightUI.UILeaveManagement).Assembly.GetType("FreightUI.ModMain").GetField("Hr")
        hr.SetValue(Nothing, True)
        Try
            Using f As New FreightUI.UILeaveManagement
                Answering(Sub() f.Show())
                PickEmployee(f, name)
                Dim type As ComboBox = Ctl(Of ComboBox)(f, "cboExcuseType")
                type.SelectedIndex = type.FindStringExact("SICK LEAVE")
                Dim start As DateTimePicker = Ctl(Of DateTimePicker)(f, "dtpLeaveDate")
                start.Value = New Date(2099, 6, 7)
                Assert.Empty(Answering(Sub() Ctl(Of DateTimePicker)(f, "dtpLeaveEndDate").Value = New Date(2099, 6, 20)))
                Assert.Equal("14", Ctl(Of Label)(f, "lblDays").Text)
                ' Tuesday 9 to Saturday 20 June.
                start.Value = New Date(2099, 6, 9)
                Assert.Empty(Answering(Sub() GetType(DateTimePicker).GetMethod("OnCloseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(start, {EventArgs.Empty})))
                Assert.Equal("12", Ctl(Of Label)(f, "lblDays").Text)
            End Using
        Finally
            hr.SetValue(Nothing, False)
        End Try
    End Sub

    ' A sick leave under way, clicked in the list of staff on leave and marked Resumed on its end date: the days spent
    ' are its calendar days, and so are the days kept.
    <Fact>
    Public Sub UILeaveManagement_KeepsTheCalendarDaysOfASickLeaveClickedOnLeaveAndResumed()
        TestDatabase.Use()
        Dim name As String = "L" & DateTime.Now.Ticks Mod 100000
        Dim emp As Integer = SickClerk(name)
        Dim leave As Integer = TestData.Insert("INSERT INTO employeeleaves (employeeid, ExcuseType, NoOfDays, LeaveDate, LeaveEnd, Status) VALUES (@p0, 'SICK LEAVE', 14, @p1, @p2, 'LEAVE TAKEN')", emp, New Date(2099, 6, 7), New Date(2099, 6, 20))
        Dim hr As Reflection.FieldInfo = GetType(FreightUI.UILeaveManagement).Assembly.GetType("FreightUI.ModMain").GetField("Hr")
        hr.SetValue(Nothing, True)
        Try
            Using f As New FreightUI.UILeaveManagement
                Answering(Sub() f.Show())
                Dim pages As Object = Ctl(Of Control)(f, "KryptonNavigator1")
                pages.SelectedPage = Ctl(Of Control)(f, "krPageEmployeesOnLeave")
                Application.DoEvents()
                Dim onLeave As ListView = Ctl(Of ListView)(f, "lvOnLeave")
                onLeave.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(6).Text = CStr(leave)).Selected = True
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(onLeave, {EventArgs.Empty})
                Assert.Equal("14", Ctl(Of Label)(f, "lblDaysSpent").Text)
                Answering(Sub() Click(f, "btnResumed"), yes:=True)
            End Using
        Finally
            hr.SetValue(Nothing, False)
        End Try
        Dim resumed As employeeLeave = New employeeLeave(0, New employee(emp)).selectemployeeLeave().Cast(Of employeeLeave).Single()
        Assert.Equal({"RESUMED", "14"}, {resumed.Status, CStr(CInt(resumed.noOfDays))})
    End Sub

    ' An employee OWUSU, name, of a new position class that Set Leave Days gives 30 SICK days.
    Private Shared Function SickClerk(name As String) As Integer
        Dim position As Integer = TestData.Insert("INSERT INTO employeepositionclassifications (positionclassificationname) VALUES (@p0)", name)
        TestData.Insert("INSERT INTO employeeleaveentitlement (EndDuration, PositionClassificationID, NoOfDays, LeaveType) VALUES (5, @p0, 30, 'SICK')", position)
        Return TestData.Insert("INSERT INTO employees (employeename, employeelastname, ClassificationID) VALUES (@p0, 'OWUSU', @p1)", name, position)
    End Function

End Class
