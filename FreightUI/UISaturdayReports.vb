' Fills a typed table of pending Saturday jobs from a stored procedure and a company-details table
' from a plain query, then redraws rptExamination. Loading the form and clicking refresh both run
' the same sequence: jobs, company details, report. Each fill builds a new command in the shared
' _cm field and reuses the one data adapter.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UISaturdayReports
    Private mycon As New conn
    Private _cm As New MySqlCommand

    Private Sub UISaturdayReports_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.fillExamination()
        companydetails()
        rptExamination.RefreshReport()
    End Sub

    Sub fillExamination()

        Try
            ' Clearing first stops rows from an earlier load staying in the table when the refresh
            ' button fills it again.
            dsTracking.dtSaturdayJobs.Clear()
            _cm = New MySqlCommand
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectAllPendingSaturdayJobs"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsTracking.dtSaturdayJobs)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection stays Nothing when connect fails, so this check lets the cleanup run
            ' without an error.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub

    Private Sub companydetails()
        Try
            _cm = New MySqlCommand
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Me.fillExamination()
        companydetails()
        ' The report refreshes only after both fills, so it shows the newly loaded rows.
        rptExamination.RefreshReport()
    End Sub
End Class
