' Salary processing through LansaVex: an employee with a basic salary, an allowance, an SSF
' contribution and a loan deduction is processed for a month and listed with the right net pay.
Public Class PayrollTests

    <Fact>
    Public Sub ProcessEmployeeSalary_ListsTheNetPayOfTheMonth()
        TestDatabase.Use()
        Dim tag As String = "P" & DateTime.Now.Ticks Mod 100000
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'ASANTE')", tag)
        TestData.Insert("INSERT INTO payrollbasicsalary (employeeid, basicsalary, incometax) VALUES (@p0, 2000, 0)", emp)
        Dim allowance As Integer = TestData.Insert("INSERT INTO payrollallowances (allowancename, taxable) VALUES (@p0, 1)", "T" & tag)
        TestData.Insert("INSERT INTO payrollemployeeallowances (employeeid, allowanceid, allowanceamount) VALUES (@p0, @p1, 300)", emp, allowance)
        Dim ssf As Integer = TestData.Insert("INSERT INTO pay_contribution_type (Contribution_Type_Name, SSF) VALUES (@p0, 1)", "S" & tag)
        TestData.Insert("INSERT INTO payrollemployeecontributions (employeeid, contributionid, EmployeeAmount, EmployerAmount, variation) VALUES (@p0, @p1, 5, 13, 'PERCENTAGE')", emp, ssf)
        Dim month As New Date(2031, 1 + CInt(DateTime.Now.Ticks Mod 12), 28)

        Dim s As New payrollprocesssalary
        s.salarydate = month
        s.auser = New User(1)
        s.employee = New employee(emp)
        s.loans = 150
        Assert.True(s.AddEmplyeeSalary(s.ProcesNumber()).Result)

        Dim listed As payrollprocesssalary = s.selectsalary().Cast(Of payrollprocesssalary).Single(Function(p) p.employee.employeeid = emp)
        ' 2000 + 300 gross, less 5% SSF of 2000 (100) and the loan of 150.
        Assert.Equal(2300D, listed.grosspay)
        Assert.Equal(2050D, listed.netpay)
    End Sub

End Class
