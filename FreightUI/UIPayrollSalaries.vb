' Shows a payroll salaries report for a single date. Each button click refills
' dsOtherExpenses.dtSalaries from a stored procedure using the date picker's value, then refreshes
' the report viewer.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIPayrollSalaries
    Dim mycon As New conn
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub
    Public Sub fillDT()
        Dim mycom As New MySqlCommand
        Try
            ' Clearing first stops rows from a previously chosen date from remaining in the table.
            dsOtherExpenses.dtSalaries.Clear()
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "rptselectPayrollSalaries"
                    .CommandType = CommandType.StoredProcedure
                    ' Taking .Date drops the time portion, so the procedure receives midnight of
                    ' the chosen day.
                    .Parameters.AddWithValue("pSalaryDate", dtpDate.Value.Date)
                End With

                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtSalaries)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub

    Private Sub UIPayrollSalaries_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
