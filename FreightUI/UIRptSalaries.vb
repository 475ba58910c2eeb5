' Fills dtBasicSalary with every employee joined to their payrollbasic row, then refreshes
' ReportViewer1 so the salaries report shows it.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIRptSalaries
    Dim mycon As New conn
    Private Sub UIRptSalaries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SalaryDetails()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub SalaryDetails()
        Dim mycmd As New MySqlCommand
        Try
            ' Cleared first so a second call to the public SalaryDetails replaces rows instead of
            ' adding them.
            Me.dsPayRollStuff.dtBasicSalary.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    ' An inner join on employeeid, so employees with no payrollbasic row are left
                    ' out.
                    .CommandText = "select * from employees em,payrollbasic pb where em.employeeid = pb.employeeid"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtBasicSalary)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
