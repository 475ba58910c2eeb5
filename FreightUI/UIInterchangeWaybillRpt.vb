' Builds an interchange waybill report for a date range picked on the form. The refresh button
' runs three loaders in order. Company details and the interchange rows come from MySQL through
' the shared MySqlDataAdapter1 and the mycon connection wrapper, and the chosen range is written
' into a one-row dates table. Then the report viewer is redrawn. The date-range combo box only
' moves the two date pickers, so its presets take effect on the next refresh. Both database
' loaders open the connection through mycon.connect and close it in their Finally blocks, so
' neither relies on a connection left open by the other.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIInterchangeWaybillRpt
    ''' <summary>
    ''' Connection wrapper shared by both database loaders; connect is called at the start of each
    ''' load and _cn is closed afterwards, so every load reopens it.
    ''' </summary>
    Dim mycon As New conn

    Private Sub UIExpensesManagement_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Replaces the contents of dtCompanyDetails with every row of the companydetails table. The
    ''' table is cleared only after a connection is made, so when connect returns False the previous
    ''' rows stay in place.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect() = True Then
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                ' MySqlDataAdapter1 is shared with InterchangeRpt, so its SelectCommand is swapped
                ' to this query before each fill.
                MySqlDataAdapter1.SelectCommand = cmd
                DsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The shared connection is closed even after a failed fill; cmd.Connection is Nothing
            ' only when connect returned False before it was assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Reloads dtInterchangeWaybill from the selectInterchangeWaybillByDate stored procedure for
    ''' the range currently shown in dtpFrom and dtpTo.
    ''' </summary>
    Sub InterchangeRpt()


        Dim cmd As New MySqlCommand
        Try
            ' Clearing happens before the connection attempt, so a failed connect leaves the
            ' report table empty instead of still showing the previous range.
            dsReports.dtInterchangeWaybill.Clear()
            If mycon.connect() = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInterchangeWaybillByDate"
                    ' .Date drops the time of day the pickers carry, so both bounds are sent as
                    ' midnight of the chosen days; whether the end day is included is decided by
                    ' the stored procedure.
                    .Parameters.AddWithValue("pDateFrom", dtpFrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpTo.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtInterchangeWaybill)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites dtDates so it holds exactly one row carrying the selected from and to dates, next
    ''' to the report data in the datasets.
    ''' </summary>
    Sub ClientDates()

        Me.dsInvoice.dtDates.Clear()

        Try

            Dim tablecolumn As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim rowFromGrid As DataRow = dsInvoice.Tables("dtDates").NewRow

            rowFromGrid("datefrom") = dtpFrom.Value.Date
            rowFromGrid("dateto") = dtpTo.Value.Date

            dsInvoice.dtDates.Rows.Add(rowFromGrid)

        Catch ex As Exception
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' All three tables are refilled before RefreshReport, so the viewer renders with data for the
    ''' dates in the pickers at the moment of the click.
    ''' </summary>
    Private Sub btnRefresh_Click_1(sender As Object, e As EventArgs) Handles btnRefresh.Click
        companydetails()
        ClientDates()
        InterchangeRpt()
        ReportViewer1.RefreshReport()


    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked


        ' Uses the Visual Basic default form instance, so repeated clicks show the same
        ' UIInterchangeWaybill form rather than creating new ones.
        UIInterchangeWaybill.Show()
    End Sub

    Private Sub cboDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Maps a preset label to a from and to pair on the two pickers. Text that matches none of the
    ''' labels leaves them unchanged, and no data is reloaded here until Refresh is clicked.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted


        Try
            Dim fromDate As Date
            Dim toDate As Date
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date

            ElseIf cboDate.Text = "This month" Then
                Dim toRemain As Integer
                Dim NumberOfDays As Integer

                toRemain = 1
                ' DaysInMonth supplies the last day of the current month, for example 30 for April
                ' or 29 for February in a leap year.
                NumberOfDays = DateTime.DaysInMonth(Now.Year, Now.Month)


                fromDate = New Date(Now.Year, Now.Month, 1)

                toDate = New Date(Now.Year, Now.Month, NumberOfDays)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "This month to date" Then

                Dim toRemain As Integer
                Dim NumberOfDays As Integer

                toRemain = 1
                NumberOfDays = DateTime.DaysInMonth(Now.Year, Now.Month)


                fromDate = New Date(Now.Year, Now.Month, 1)

                toDate = Date.Today
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate


            ElseIf cboDate.Text = "Yesterday" Then

                Dim oneDay As New TimeSpan(1)
                toDate = Now.Date.Subtract(oneDay)
                dtpFrom.Value = toDate
                dtpTo.Value = toDate


            ElseIf cboDate.Text = "Last month" Then
                Dim toRemain As Integer
                Dim WorkingMonth As Integer
                Dim WorkingYear As Integer
                Dim NumberOfDays As Integer

                toRemain = 1

                ' In month 1 this gives 0, which wraps to month 12 of the previous year, so the
                ' range becomes the whole prior December.
                WorkingMonth = Now.Month - 1
                If WorkingMonth = 0 Then
                    WorkingMonth = 12
                    WorkingYear = Now.Year - 1
                Else
                    WorkingYear = Now.Year
                End If
                fromDate = New Date(WorkingYear, WorkingMonth, 1)
                NumberOfDays = DateTime.DaysInMonth(WorkingYear, WorkingMonth)
                toDate = New Date(WorkingYear, WorkingMonth, NumberOfDays)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "Next month" Then

                Dim toRemain As Integer
                Dim WorkingMonth As Integer
                Dim WorkingYear As Integer
                Dim NumberOfDays As Integer

                toRemain = 1
                ' In month 12 this gives 13, which wraps to month 1 of the next year.
                WorkingMonth = Now.Month + 1
                If WorkingMonth > 12 Then
                    WorkingMonth = WorkingMonth - 12
                    WorkingYear = Now.Year + 1
                Else
                    WorkingYear = Now.Year
                End If

                fromDate = New Date(WorkingYear, WorkingMonth, 1)
                NumberOfDays = DateTime.DaysInMonth(WorkingYear, WorkingMonth)
                toDate = New Date(WorkingYear, WorkingMonth, NumberOfDays)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "Next two months" Then

                Dim toRemain As Integer
                Dim WorkingMonth As Integer
                Dim WorkingYear As Integer
                Dim NumberOfDays As Integer

                toRemain = 1
                ' In month 11 this gives 13, wrapped to month 1 of the next year. Since the start
                ' below is the first of next month, the range runs from the first of month 12 to
                ' the last day of month 1, covering two whole months.
                WorkingMonth = Now.Month + 2
                If WorkingMonth > 12 Then
                    WorkingMonth = WorkingMonth - 12
                    WorkingYear = Now.Year + 1
                Else
                    WorkingYear = Now.Year
                End If

                ' AddMonths on the first of the current month carries the year over by itself when
                ' the current month is 12.
                fromDate = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                NumberOfDays = DateTime.DaysInMonth(WorkingYear, WorkingMonth)
                toDate = New Date(WorkingYear, WorkingMonth, NumberOfDays)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "This year" Then
                fromDate = New Date(Now.Year, 1, 1)
                toDate = New Date(Now.Year, 12, 31)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "Last year" Then
                fromDate = New Date(Now.Year - 1, 1, 1)
                toDate = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "This year to date" Then
                fromDate = New Date(Now.Year, 1, 1)
                toDate = Date.Today
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "Last year to date" Then
                fromDate = New Date(Now.Year - 1, 1, 1)
                ' The end is today moved back one year; on the 29th of February, AddYears returns
                ' the 28th, since the earlier year has no 29th.
                toDate = Date.Today.AddYears(-1)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "First Quarter" Then
                ' The quarters use fixed calendar boundaries of the current year, whatever today's
                ' date is.
                fromDate = New Date(Now.Year, 1, 1)
                toDate = New Date(Now.Year, 3, 31)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "Second Quarter" Then
                fromDate = New Date(Now.Year, 4, 1)
                toDate = New Date(Now.Year, 6, 30)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "Third Quarter" Then
                fromDate = New Date(Now.Year, 7, 1)
                toDate = New Date(Now.Year, 9, 30)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            ElseIf cboDate.Text = "Fourth Quarter" Then
                fromDate = New Date(Now.Year, 10, 1)
                toDate = New Date(Now.Year, 12, 31)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate

            End If

        Catch ex As Exception

        End Try


    End Sub
End Class
