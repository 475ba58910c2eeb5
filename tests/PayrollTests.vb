' Salary processing through LansaVex: an employee with a basic salary, an allowance, an SSF
' contribution and a loan deduction is processed for a month and listed with the right net pay.
Public Class PayrollTests

    <Fact>
    Public Sub ProcessEmployeeSalary_ListsTheNetPayOfTheMonth()
        TestDatabase.Use()
        ' Mod binds tighter than &, so the tag is "P" followed by the tick count's last five
        ' digits (ticks ending 123456789 give "P56789"). It keeps this run's employee, allowance
        ' and contribution names apart from rows left by earlier runs.
        Dim tag As String = "P" & DateTime.Now.Ticks Mod 100000
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'ASANTE')", tag)
        TestData.Insert("INSERT INTO payrollbasicsalary (employeeid, basicsalary, incometax) VALUES (@p0, 2000, 0)", emp)
        Dim allowance As Integer = TestData.Insert("INSERT INTO payrollallowances (allowancename, taxable) VALUES (@p0, 1)", "T" & tag)
        TestData.Insert("INSERT INTO payrollemployeeallowances (employeeid, allowanceid, allowanceamount) VALUES (@p0, @p1, 300)", emp, allowance)
        Dim ssf As Integer = TestData.Insert("INSERT INTO pay_contribution_type (Contribution_Type_Name, SSF) VALUES (@p0, 1)", "S" & tag)
        TestData.Insert("INSERT INTO payrollemployeecontributions (employeeid, contributionid, EmployeeAmount, EmployerAmount, variation) VALUES (@p0, @p1, 5, 13, 'PERCENTAGE')", emp, ssf)
        ' Ticks Mod 12 is 0 to 11, so the month is 1 to 12, and day 28 exists in every month. No
        ' other test here uses the year 2031, so a month already processed elsewhere is not
        ' reused.
        Dim month As New Date(2031, 1 + CInt(DateTime.Now.Ticks Mod 12), 28)

        Dim s As New payrollprocesssalary
        s.salarydate = month
        s.auser = New User(1)
        s.employee = New employee(emp)
        ' The loan deduction is set on the salary object itself, not read from a payroll_loans row
        ' as the screen tests do.
        s.loans = 150
        ' ProcesNumber's result is handed straight to AddEmplyeeSalary, so the month is processed
        ' under a number the object gives itself.
        Assert.True(s.AddEmplyeeSalary(s.ProcesNumber()).Result)

        ' Single fails if the employee is listed not at all or more than once, so this also checks
        ' that exactly one salary row was saved for the month.
        Dim listed As payrollprocesssalary = s.selectsalary().Cast(Of payrollprocesssalary).Single(Function(p) p.employee.employeeid = emp)
        ' 2000 + 300 gross, less 5% SSF of 2000 (100) and the loan of 150.
        Assert.Equal(2300D, listed.grosspay)
        Assert.Equal(2050D, listed.netpay)
    End Sub

    ' The Process Salaries screen processes the checked employee by its own id, not its staff number, with its loan deduction.
    <Fact>
    Public Sub UIProcessSalaryOld_ProcessesTheCheckedEmployeeByItsIdWithItsLoanDeduction()
        TestDatabase.Use()
        Dim tag As String = "O" & DateTime.Now.Ticks Mod 100000
        ' The staff number "GH-" plus the tag differs from the employee id. Finding the row by
        ' staff number and then checking the payment by id shows which key the screen processes
        ' by.
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname, StaffNo) VALUES (@p0, 'BOATENG', @p1)", tag, "GH-" & tag)
        TestData.Insert("INSERT INTO payrollbasicsalary (employeeid, basicsalary, incometax) VALUES (@p0, 2000, 0)", emp)
        ' A 1200 loan with a monthly deduction of 200: only the 200 is taken from this month's
        ' pay.
        TestData.Insert("INSERT INTO payroll_loans (employeeid, loanamount, loandate) VALUES (@p0, 1200, CURDATE())", emp)
        TestData.Insert("INSERT INTO payroll_loanmonthlydeductions (employeeid, MonthlyDeduct) VALUES (@p0, 200)", emp)
        Using f As New FreightUI.UIProcessSalaryOld
            f.Show()
            ' The year 2036 keeps this month apart from the months the other salary tests process.
            Ctl(Of DateTimePicker)(f, "dtpSalaryDate").Value = New Date(2036, 1 + CInt(DateTime.Now.Ticks Mod 12), 28)
            Click(f, "btnEmployees")
            ' Column 1 of the employee list holds the staff number. Single fails if the tag
            ' matches no row or several.
            Ctl(Of ListView)(f, "lvEmployees").Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "GH-" & tag).Checked = True
            ' The Process button shows a confirmation box; Confirming presses its OK so the click
            ' returns.
            PeopleSettingsTests.Confirming(Sub() Click(f, "btnProcess"))
            Settling()
        End Using
        ' The form is disposed by now, so the payment row is read on a fresh connection to the
        ' test database.
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            ' 2000 less the month's loan deduction of 200.
            Assert.Equal(1800D, CDec(New MySql.Data.MySqlClient.MySqlCommand("SELECT netpay FROM payrollpayments WHERE employeeid = " & emp, c).ExecuteScalar()))
        End Using
    End Sub

End Class
