' Loads one month's processed salaries into a private dataset and shows them in an embedded local
' report. The Load handler binds both dataset tables to the report by name and then runs
' reports(). reports() is also what the Refresh button runs, and it refills those same table
' objects, so the viewer picks up the new rows.
Imports MySql.Data.MySqlClient

''' <summary>
''' The printed payroll of one month: the processed salaries of the month picked, handed to the
''' report viewer.
''' </summary>
Public Class UIPrintedPayRoll

    Private mycon As New LansaVex.conn
    Private dsPayRollStuff As New dsPayRollStuff
    Private MySqlDataAdapter1 As New MySqlDataAdapter

    ''' <summary>
    ''' Fills dtProcessedSalaries for the month of dtpDate, as the processed salaries report does.
    ''' </summary>
    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtProcessedSalaries.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptselectProcessedSalaries"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", Me.dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtProcessedSalaries)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection stays Nothing when connect returns False, so the close only runs when a
            ' connection was attached, including after a failed fill.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Sub Dates()
        Me.dsPayRollStuff.dtSalaryDate.Clear()
        Dim row As DataRow = Me.dsPayRollStuff.Tables("dtSalaryDate").NewRow
        ' Only the date part is stored, so the report receives midnight of the picked day.
        row.Item("SalaryDate") = Me.dtpDate.Value.Date
        Me.dsPayRollStuff.dtSalaryDate.Rows.Add(row)
    End Sub

    Private Sub reports()
        ' Dates runs before fillDT, so the salary date table is set even if the salary fill fails.
        Dates()
        fillDT()
        ' A failed connection leaves the cleared table empty, giving "0 Employee(s)".
        lblResults.Text = dsPayRollStuff.dtProcessedSalaries.Rows.Count & " Employee(s)"
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        reports()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIPrintedPayRoll_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpDate.Value = New Date(Today.Year, Today.Month, 1)
        ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptPrintedPayRoll.rdlc"
        ' The names given here must match the dataset names inside the embedded report definition,
        ' or the report cannot find its data.
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsPayRollStuff_dtProcessedSalaries", dsPayRollStuff.dtProcessedSalaries))
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsPayRollStuff_dtSalaryDate", dsPayRollStuff.dtSalaryDate))
        reports()
    End Sub
End Class
