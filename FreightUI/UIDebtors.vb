' Loads report data from MySQL into typed datasets and refreshes two report viewers on a form. On
' form load, or when ReportViewer1 is refreshed, it fills company details, the currency symbol and
' all debtors, then redraws ReportViewer1. The button does the same for ReportViewer2, but first
' stores the picked date range and uses the date-based debtors procedure. Every fill shares one
' data adapter and swaps in its own select command, so the fills run one after another. Exceptions
' are caught and dropped, leaving the target table cleared or partly filled.
Imports LansaVex.conn
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Public Class UIDebtors
    Dim mycon As New LansaVex.conn
    Private Sub UIDebtors_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        report()
    End Sub
    Private Sub report()
        companydetails()
        currency()
        fillDebtors()
        ' The viewer is refreshed only after all three tables are filled, so it renders the
        ' current data.
        ReportViewer1.RefreshReport()
    End Sub
    Sub currency()
        Dim cmd As New MySqlCommand
        Me.dsReports.dtCurrency.Clear()
        Try
            If (mycon.connect) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencySymbol from currencysymbol"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsReports.dtCurrency)
        Catch ex As Exception
        Finally
            ' Closing the command's connection after each fill means the next routine must call
            ' connect again on the shared conn object.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub fillDebtors()
        Dim cmd As New MySqlCommand
        Me.dsReports.dtDebtors.Clear()
        Try

            If (mycon.connect) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectDebtors"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If

            MySqlDataAdapter1.Fill(Me.dsReports.dtDebtors)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub fillDebtorsByDate()
        Dim cmd As New MySqlCommand
        Me.dsReports.dtDebtors.Clear()
        Try
            If (mycon.connect) Then
                With cmd
                    .Connection = mycon._cn
                    ' No parameters are set, so the picked dates are not passed to this procedure
                    ' from here.
                    .CommandText = "selectDebtorsByDate"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsReports.dtDebtors)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub Dates()
        Me.DsInvoice.dtDates.Clear()
        Try

            Dim DTC As DataColumn = Me.DsInvoice.Tables("dtDates").Columns(0)
            Dim dr As DataRow = Me.DsInvoice.Tables("dtDates").NewRow()
            ' Date drops the time of day, so a pick at 14:30 is stored as midnight of that day.
            dr("datefrom") = dtpfrom.Value.Date
            dr("dateto") = dtpto.Value.Date
            Me.DsInvoice.dtDates.Rows.Add(dr)


        Catch ex As Exception

        Finally


        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If (mycon.connect) Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' This table is cleared inside the Try after the command is set, whereas the other
            ' fills clear before the Try.
            Me.dsReports.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Handling the viewer's own refresh re-runs every query, so a toolbar refresh shows newly
    ''' queried rows.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub btnDebtors_Click(sender As System.Object, e As System.EventArgs) Handles btnDebtors.Click
        companydetails()
        currency()
        ' The date row must be written before the viewer refreshes, because the range reaches the
        ' report through DsInvoice.dtDates.
        Dates()
        fillDebtorsByDate()
        Me.ReportViewer2.RefreshReport()
    End Sub
End Class
