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

End Class
