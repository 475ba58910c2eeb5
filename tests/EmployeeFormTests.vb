' The employee screen (UIEmployeeNew): a new employee is saved, shows in the employee list and is
' found by a search.
Public Class EmployeeFormTests

    <Fact>
    Public Sub UIEmployeeNew_SavesANewEmployeeAndListsIt()
        TestDatabase.Use()
        Dim name As String = "KOFI" & DateTime.Now.Ticks Mod 100000
        TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "OPS" & name)
        TestData.Insert("INSERT INTO employeestafftypes (employeeStaffType) VALUES (@p0)", "PERM" & name)
        TestData.Insert("INSERT INTO employeepositions (employeeposition) VALUES (@p0)", "CLERK" & name)
        Using f As New FreightUI.UIEmployeeNew
            f.Show()
            Dim list As ListView = Ctl(Of ListView)(f, "lvAllEmployees")
            Dim before As Integer = list.Items.Count
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtLastname").Text = "MENSAH"
            Ctl(Of Control)(f, "txtAddress").Text = "P.O. Box 1"
            Ctl(Of Control)(f, "txtCity").Text = "Tema"
            Ctl(Of Control)(f, "txtPhone").Text = "0244000000"
            Pick(Ctl(Of ComboBox)(f, "cboTitle"), "CLERK" & name)
            Pick(Ctl(Of ComboBox)(f, "cboDepartment"), "OPS" & name)
            Pick(Ctl(Of ComboBox)(f, "cboStaffType"), "PERM" & name)
            Dim boxes As List(Of String) = Answering(Sub() Click(f, "btnAdd"))
            Assert.Empty(boxes)
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Equal(before + 1, list.Items.Count)

            Ctl(Of TextBox)(f, "txtSearcher").Text = name
            Click(f, "btnLoadAll")
            Assert.Equal(1, list.Items.Count)
        End Using
    End Sub

    Private Sub Pick(box As ComboBox, text As String)
        box.SelectedIndex = box.FindStringExact(text)
    End Sub

End Class
