''' <summary>
''' Staff salaries: the salary list and editor of UIAddEmployeeSalary, opened from the payroll
''' ribbon under this name.
''' </summary>
Public Class UIEmployeeSalarySetup
    Inherits UIAddEmployeeSalary

    Public Sub New()
        MyBase.New()
        Me.Name = "UIEmployeeSalarySetup"
        Me.Text = "Staff Salaries"
    End Sub
End Class
