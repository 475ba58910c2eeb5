' Shows truck trips for a chosen date range in two report viewers, a daily one and a monthly one,
' each with its own pair of date pickers and a preset combo. Picking a preset sets both pickers
' and then clicks that tab's button. The button first writes the range as the single row of
' DsInvoice.dtDates, then reloads a dsTracking table through a stored procedure, then refreshes
' the viewer. Both loaders share mycon and MySqlDataAdapter1, and both date writers share dtDates.
' Whichever button ran last therefore decides the range held in dtDates.
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Controls
Imports LansaVex
Imports MimeKit
Imports MailKit
Imports AForge.Video
Imports AForge.Video.DirectShow

Public Class UIDayTruckTrips1

    ''' <summary>
    ''' Connection helper shared by both loaders. When its connect call returns False, the loader
    ''' leaves its table empty and shows no message.
    ''' </summary>
    Private mycon As New conn

    ''' <summary>
    ''' Clearing dtDates first keeps exactly one row in it. The row holds the daily pickers' dates
    ''' with the time of day dropped by .Date. Any exception is swallowed, so a failure here leaves
    ''' dtDates empty without telling the user.
    ''' </summary>
    Public Sub Dates()
        Try
            DsInvoice.dtDates.Clear()
            Dim cols As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim rws As DataRow = DsInvoice.Tables("dtDates").NewRow
            rws("datefrom") = dtpfrom.Value.Date
            rws("dateto") = dtpto.Value.Date
            DsInvoice.dtDates.Rows.Add(rws)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as Dates but reads the monthly pickers. Because it writes to the same dtDates
    ''' table, it replaces whatever range Dates stored.
    ''' </summary>
    Public Sub DatesMonth()
        Try
            DsInvoice.dtDates.Clear()
            Dim cols As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim rws As DataRow = DsInvoice.Tables("dtDates").NewRow
            rws("datefrom") = dtpMonthDateFrom.Value.Date
            rws("dateto") = dtpMonthDateTo.Value.Date
            DsInvoice.dtDates.Rows.Add(rws)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both daily pickers and then calls PerformClick on btnRefresh, so choosing a
    ''' preset reloads the report at once. Text that matches no preset changes nothing and triggers
    ''' no reload.
    ''' </summary>
    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This week" Then
                ' DayOfWeek counts Sunday as 0, so the week runs Sunday to Saturday. For example,
                ' Wednesday the 10th has DayOfWeek 3, which gives Sunday the 7th through Saturday
                ' the 13th.
                Dim weekStart As Date = Date.Today.AddDays(-Date.Today.DayOfWeek)
                Dim weekEnd = weekStart.AddDays(6)
                dtpfrom.Value = weekStart
                dtpto.Value = weekEnd
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim monthstart As Integer = 1
                ' DaysInMonth takes leap years into account. For example, February 2024 gives 29,
                ' so the range ends on the true last day of the month.
                Dim monthend As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim refstartDate As Date = New Date(Now.Year, Now.Month, 1)
                Dim refendDate As Date = New Date(Now.Year, Now.Month, monthend)
                dtpfrom.Value = refstartDate
                dtpto.Value = refendDate
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This month to date" Then
                Dim monthstart As Integer = 1
                Dim monthend As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim refstartDate As Date = New Date(Now.Year, Now.Month, 1)
                Dim refendDate As Date = Date.Today
                dtpfrom.Value = refstartDate
                dtpto.Value = refendDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' New TimeSpan(1) is a single tick. Subtracting it from today's midnight gives the
                ' last instant of yesterday. The loaders pass only .Date, so both ends of the
                ' query become yesterday's date.
                Dim tspnOne = New TimeSpan(1)
                Dim refDate = Now.Date.Subtract(tspnOne)
                dtpfrom.Value = refDate
                dtpto.Value = refDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim monthstart As Integer = 1
                ' In January, Now.Month - 1 is 0. That case is remapped to December of the
                ' previous year, so 0 never reaches the Date constructor.
                Dim monthnumber As Integer = Now.Month - 1
                Dim yearnumber As Integer
                If monthnumber = 0 Then
                    monthnumber = 12
                    yearnumber = Now.Year - 1
                Else
                    yearnumber = Now.Year
                End If
                Dim monthend As Integer = Date.DaysInMonth(yearnumber, monthnumber)
                Dim refstartDate As Date = New Date(yearnumber, monthnumber, 1)
                Dim refendDate As Date = New Date(yearnumber, monthnumber, monthend)
                dtpfrom.Value = refstartDate
                dtpto.Value = refendDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Dim refstartDate As Date = New Date(Now.Year, 1, 1)
                Dim refendDate As Date = New Date(Now.Year, 12, 31)
                dtpfrom.Value = refstartDate
                dtpto.Value = refendDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                Dim refstartDate As Date = New Date(Now.Year - 1, 1, 1)
                Dim refendDate As Date = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = refstartDate
                dtpto.Value = refendDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                Dim refstartDate As Date = New Date(Now.Year, 1, 1)
                Dim refendDate As Date = Date.Today
                dtpfrom.Value = refstartDate
                dtpto.Value = refendDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                Dim refstartDate As Date = New Date(Now.Year - 1, 1, 1)
                ' The end is the same calendar day one year back, so this range is comparable with
                ' "This year to date". AddYears maps 29 February to 28 February.
                Dim refendDate As Date = Date.Today.AddYears(-1)
                dtpfrom.Value = refstartDate
                dtpto.Value = refendDate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
   
    End Sub

    ''' <summary>
    ''' Mirrors the daily handler for the monthly pickers and clicks btnMonthTrip instead. It offers
    ''' no "Today" or "This week" presets.
    ''' </summary>
    Private Sub cbomonthDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMonthDate.SelectedIndexChanged
        Try
            If cboMonthDate.Text = "This month" Then
                Dim monthstart As Integer = 1
                Dim monthend As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim refstartDate As Date = New Date(Now.Year, Now.Month, 1)
                Dim refendDate As Date = New Date(Now.Year, Now.Month, monthend)
                dtpMonthDateFrom.Value = refstartDate
                dtpMonthDateTo.Value = refendDate
                btnMonthTrip.PerformClick()


            ElseIf cboMonthDate.Text = "This month to date" Then
                Dim monthstart As Integer = 1
                Dim monthend As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim refstartDate As Date = New Date(Now.Year, Now.Month, 1)
                Dim refendDate As Date = Date.Today
                dtpMonthDateFrom.Value = refstartDate
                dtpMonthDateTo.Value = refendDate
                btnMonthTrip.PerformClick()
            ElseIf cboMonthDate.Text = "Yesterday" Then
                Dim tspnOne = New TimeSpan(1)
                Dim refDate = Now.Date.Subtract(tspnOne)
                dtpMonthDateFrom.Value = refDate
                dtpMonthDateTo.Value = refDate
                btnMonthTrip.PerformClick()

            ElseIf cboMonthDate.Text = "Last month" Then
                Dim monthstart As Integer = 1
                Dim monthnumber As Integer = Now.Month - 1
                Dim yearnumber As Integer
                If monthnumber = 0 Then
                    monthnumber = 12
                    yearnumber = Now.Year - 1
                Else
                    yearnumber = Now.Year
                End If
                Dim monthend As Integer = Date.DaysInMonth(yearnumber, monthnumber)
                Dim refstartDate As Date = New Date(yearnumber, monthnumber, 1)
                Dim refendDate As Date = New Date(yearnumber, monthnumber, monthend)
                dtpMonthDateFrom.Value = refstartDate
                dtpMonthDateTo.Value = refendDate
                btnMonthTrip.PerformClick()

            ElseIf cboMonthDate.Text = "This year" Then
                Dim refstartDate As Date = New Date(Now.Year, 1, 1)
                Dim refendDate As Date = New Date(Now.Year, 12, 31)
                dtpMonthDateFrom.Value = refstartDate
                dtpMonthDateTo.Value = refendDate
                btnMonthTrip.PerformClick()

            ElseIf cboMonthDate.Text = "Last year" Then
                Dim refstartDate As Date = New Date(Now.Year - 1, 1, 1)
                Dim refendDate As Date = New Date(Now.Year - 1, 12, 31)
                dtpMonthDateFrom.Value = refstartDate
                dtpMonthDateTo.Value = refendDate
                btnMonthTrip.PerformClick()

            ElseIf cboMonthDate.Text = "This year to date" Then
                Dim refstartDate As Date = New Date(Now.Year, 1, 1)
                Dim refendDate As Date = Date.Today
                dtpMonthDateFrom.Value = refstartDate
                dtpMonthDateTo.Value = refendDate
                btnMonthTrip.PerformClick()

            ElseIf cboMonthDate.Text = "Last year to date" Then
                Dim refstartDate As Date = New Date(Now.Year - 1, 1, 1)
                Dim refendDate As Date = Date.Today.AddYears(-1)
                dtpMonthDateFrom.Value = refstartDate
                dtpMonthDateTo.Value = refendDate
                btnMonthTrip.PerformClick()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reloads dtTruckTrip for the daily pickers' range. Any error is shown to the user, and the
    ''' table stays cleared.
    ''' </summary>
    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            dsTracking.dtTruckTrip.Clear()
            ' The command is set up only after connect succeeds. Otherwise the table, which was
            ' just cleared, stays empty.
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectDayTrip"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date parts of the pickers are sent as pdate and pdate1, so the time
                    ' of day on a picker never affects the query.
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)
                End With
                ' The adapter is shared with fillDTMonth, so its SelectCommand has to be replaced
                ' on every call before Fill runs.
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtTruckTrip)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Truck Trips", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' The cleanup runs even after an error. The Connection check avoids a null reference
            ' when connect failed and no connection was ever assigned to cmd.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Same flow as fillDT, but it uses the monthly pickers, the selectTruckMonthTrip procedure and
    ''' dtTruckMonthTrip. Errors are shown in a message box, and the table stays cleared.
    ''' </summary>
    Sub fillDTMonth()
        Dim cmd As New MySqlCommand
        Try
            dsTracking.dtTruckMonthTrip.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTruckMonthTrip"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpMonthDateFrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpMonthDateTo.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtTruckMonthTrip)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Truck Trips", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    Private Sub UIDayTruckTrips1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The order matters: dtDates gets the range first, then dtTruckTrip is loaded for that same
    ''' range, and only then is the viewer refreshed. Refreshing before the fill would show the
    ''' cleared or old data.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Dates()
        fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Both link labels share this handler and show the UIDayTruckTrips form.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked
        UIDayTruckTrips.Show()
    End Sub

    ''' <summary>
    ''' Monthly counterpart of btnRefresh_Click, with the same order: DatesMonth, then fillDTMonth,
    ''' then the viewer refresh.
    ''' </summary>
    Private Sub btnMonthTrip_Click(sender As Object, e As EventArgs) Handles btnMonthTrip.Click
        DatesMonth()
        fillDTMonth()
        Me.ReportViewer2.RefreshReport()
    End Sub
End Class
