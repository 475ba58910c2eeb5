' Builds a trial balance report for a chosen date range and shows it in a report viewer. A preset
' in cboDate, or the two date pickers, sets the range, and each preset then clicks btnReport.
' report() fills three dataset tables in turn: a one-row accounting period from the pickers, the
' company details, and the trial balance rows from the stored procedure "trialbalanceByDate". It
' then refreshes ReportViewer1. The two database loads share MySqlDataAdapter1, and each sets the
' adapter's SelectCommand before calling Fill.
Imports MySql.Data.MySqlClient
Imports LansaVex.conn
Imports LansaVex.funcs
Imports System.Data.SqlClient

Public Class UITrialBalance
    Dim mycon As New LansaVex.conn

    Private Sub UITrialBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting this text lets the combo's change handler pick the matching preset, which fills
        ' the pickers and runs the report on load.
        cboDate.Text = "This year"
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' This keeps from ≤ to: when the start is picked past the end, the end is moved up to
            ' the start.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' When the end is picked before the start, the start is pulled back to the end, so
            ' picking either date keeps the range ordered.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    Public Sub AccountingPeriod()
        Try
            Dim NewRow As DataRow
            ' The table is cleared first, so it holds just the one row for the current range.
            DsReports.dtAccountingPeriod.Clear()
            Dim FirstColumn As DataColumn = DsReports.Tables("dtAccountingPeriod").Columns(0)
            NewRow = DsReports.Tables("dtAccountingPeriod").NewRow
            NewRow("APDescription") = "TRIAL BALANCE: "
            ' Only the date parts are stored, so any time of day on the pickers is dropped.
            NewRow("accountStartDate") = dtpfrom.Value.Date
            NewRow("accountEndDate") = dtpto.Value.Date
            DsReports.dtAccountingPeriod.Rows.Add(NewRow)

        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' This handles both SelectionChangeCommitted and SelectedIndexChanged, so one pick by the user
    ''' can run it, and the report, twice.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged
        Dim SMonth, EMonth, NumberOfDays As Integer
        Dim SDate, EDate As Date
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month" Then
            EMonth = 1
            ' DaysInMonth gives the last day number, for example 29 for February in a leap year,
            ' so the range ends on that day.
            NumberOfDays = Date.DaysInMonth(Now.Year, Now.Month)
            SDate = New Date(Now.Year, Now.Month, 1)
            EDate = New Date(Now.Year, Now.Month, NumberOfDays)
            dtpfrom.Value = SDate
            dtpto.Value = EDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            EMonth = 1
            NumberOfDays = Date.DaysInMonth(Now.Year, Now.Month)
            SDate = New Date(Now.Year, Now.Month, 1)
            EDate = Date.Today
            dtpfrom.Value = SDate
            dtpto.Value = EDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim ts As New TimeSpan(1)
            SDate = Now.Date.Subtract(ts)
            dtpfrom.Value = SDate
            dtpto.Value = SDate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            EMonth = 1
            ' In January this gives 0, which becomes month 12 of the previous year, so the range
            ' runs from the 1st to the 31st of that December.
            SMonth = Now.Month - 1
            Dim year As Integer
            If SMonth = 0 Then
                SMonth = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            SDate = New Date(year, SMonth, 1)
            NumberOfDays = Date.DaysInMonth(year, SMonth)
            EDate = New Date(year, SMonth, NumberOfDays)
            dtpfrom.Value = SDate
            dtpto.Value = EDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            SDate = New Date(Now.Year, 1, 1)
            EDate = New Date(Now.Year, 12, 31)
            dtpfrom.Value = SDate
            dtpto.Value = EDate
            btnReport.PerformClick()


        ElseIf cboDate.Text = "Last year" Then
            SDate = New Date(Now.Year - 1, 1, 1)
            EDate = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = SDate
            dtpto.Value = EDate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year to date" Then
            SDate = New Date(Now.Year, 1, 1)
            EDate = Date.Today
            dtpfrom.Value = SDate
            dtpto.Value = EDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            SDate = New Date(Now.Year - 1, 1, 1)
            ' The end is today's day and month one year back, for example 1 Jan to 15 Mar of last
            ' year when today is 15 Mar.
            EDate = Date.Today.AddYears(-1)
            dtpfrom.Value = SDate
            dtpto.Value = EDate
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub companydetails()
        Dim mycom As New MySqlCommand
        DsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The adapter is shared with loadTrialBalance, so its SelectCommand is set again
                ' before each Fill.
                MySqlDataAdapter1.SelectCommand = mycom
            End If
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            ' Whatever connection the command was given is closed and the command is disposed,
            ' even when Fill throws.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub

    Public Sub loadTrialBalance()
        Dim mycom As New MySqlCommand
        Try
            DsReports.dtTrialBalance.Clear()
            If mycon.connect = True Then

                With mycom

                    .Connection = mycon._cn
                    .CommandText = "trialbalanceByDate"
                    ' The parameters take the picker dates without their time, matching the values
                    ' stored by AccountingPeriod.
                    .Parameters.AddWithValue("pDateFrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", Me.dtpto.Value.Date)
                    .CommandType = CommandType.StoredProcedure

                End With
                MySqlDataAdapter1.SelectCommand = mycom
            End If
            MySqlDataAdapter1.Fill(DsReports.dtTrialBalance)

        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' The three dataset tables are loaded before RefreshReport, so the viewer redraws from the
    ''' current range.
    ''' </summary>
    Private Sub report()
        AccountingPeriod()
        companydetails()
        loadTrialBalance()
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub ReportViewer1_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        report()
    End Sub

End Class
