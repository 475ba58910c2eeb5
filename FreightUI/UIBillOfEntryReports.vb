' Drives a date-range report screen. A preset combo or the two date pickers set a range, and the
' report button reloads several typed dataset tables from MySQL and refreshes four report viewers.
' Each fill method follows the same steps: it clears its target table, points the shared command
' at a stored procedure with the from and to dates, and fills through the one data adapter. In
' Finally it clears the parameters and closes the connection. report calls these methods one after
' another, after Currency and Dates load the lookup tables.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIBillOfEntryReports

    ''' <summary>
    ''' mycon supplies the database link: connect opens it and _cn exposes it, and every fill method
    ''' reuses it.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Shared by the fill methods in turn. Each one sets its own command text and parameters, then
    ''' clears them in Finally so the next method does not inherit the previous dates.
    ''' </summary>
    Dim _cm As New MySqlCommand

    Private Sub UIBillOfEntryReports_Load(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Maps the chosen preset label to a from/to pair, writes both pickers, then runs the same
    ''' report path as a button click. A label that matches none of these strings changes nothing
    ''' and runs no report.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim current_month As Integer
        Dim dayInMonth As Integer
        Dim a As DateTime
        Dim b As DateTime
        Dim d As TimeSpan
        If cboDate.Text = "Today" Then

            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month" Then

            current_month = 1

            ' This month spans the first through the last day, so a 30-day month gives day 1 to
            ' day 30 even if today is earlier in the month.
            dayInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)

            a = New DateTime(Now.Year, Now.Month, 1)
            b = New DateTime(Now.Year, Now.Month, dayInMonth)


            dtpfrom.Value = a
            dtpto.Value = b
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month to date" Then

            current_month = 1

            dayInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)

            a = New DateTime(Now.Year, Now.Month, 1)
            ' The to-date presets end at today instead of at the period's last day.
            b = Date.Today

            dtpfrom.Value = a
            dtpto.Value = b
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then

            ' TimeSpan(1) is a single tick, so a is the last instant of the previous day. The fill
            ' methods read only .Date, so the range becomes yesterday to yesterday.
            d = New TimeSpan(1)
            a = Now.Date.Subtract(d)

            dtpfrom.Value = a
            dtpto.Value = a
            btnReport.PerformClick()


        ElseIf cboDate.Text = "Last month" Then

            current_month = 1

            ' In January, Now.Month - 1 is 0, so the block below wraps to December of the previous
            ' year. In any other month the year stays current.
            current_month = Now.Month - 1

            Dim current_year As Integer
            If current_month = 0 Then
                current_month = 12
                current_year = Now.Year - 1
            Else
                current_year = Now.Year
            End If

            a = New DateTime(current_year, current_month, 1)

            ' The last day is looked up rather than fixed, so month lengths are right; February of
            ' a leap year gives 29.
            dayInMonth = DateTime.DaysInMonth(current_year, current_month)

            b = New DateTime(current_year, current_month, dayInMonth)

            dtpfrom.Value = a
            dtpto.Value = b
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then

            a = New DateTime(Now.Year, 1, 1)
            b = New DateTime(Now.Year, 12, 31)

            dtpfrom.Value = a
            dtpto.Value = b
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then

            a = New DateTime(Now.Year - 1, 1, 1)
            b = New DateTime(Now.Year - 1, 12, 31)

            dtpfrom.Value = a
            dtpto.Value = b
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year to date" Then

            a = New DateTime(Now.Year, 1, 1)
            b = Date.Today

            dtpfrom.Value = a
            dtpto.Value = b
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year to date" Then

            a = New DateTime(Now.Year - 1, 1, 1)

            ' Ends on the same calendar day one year ago, so both years cover equal spans. On 29
            ' February, AddYears gives 28 February.
            b = Date.Today.AddYears(-1)

            dtpfrom.Value = a
            dtpto.Value = b
            btnReport.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the range ordered after the from picker closes. A from date later than the to date
    ''' pushes the to date forward to match.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpfrom.CloseUp
        Try

            If Me.dtpto.Value < Me.dtpfrom.Value Then

                dtpto.Value = Me.dtpfrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the from handler: a to date earlier than the from date pulls the from date back to
    ''' it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpto.CloseUp
        Try

            If Me.dtpto.Value < Me.dtpfrom.Value Then

                dtpfrom.Value = Me.dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Fills dtBOELevel from selectBOEOffenses for the picked range. Exceptions are caught and
    ''' ignored, so a failure leaves the table empty.
    ''' </summary>
    Sub fillBOE()
        Try

            ' Cleared first so Fill does not append to the rows from the previous run.
            dsTracking.dtBOELevel.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectBOEOffenses"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time part, so both bounds reach the procedure as whole dates
                    ' whatever time the picker holds.
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm

            End If
            Me.MySqlDataAdapter1.Fill(dsTracking.dtBOELevel)

        Catch ex As Exception
        Finally

            ' AddWithValue appends to the collection. Without this clear, the next method would
            ' add a second pair of date parameters to the same command.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same steps as fillBOE, but it fills dtBOELevel1 from rptDutyPayments and shows any exception
    ''' message to the user.
    ''' </summary>
    Sub fillDutyPayments()
        Try

            dsTracking.dtBOELevel1.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "rptDutyPayments"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(dsTracking.dtBOELevel1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Every table must be filled before the viewers refresh, because RefreshReport renders from
    ''' the datasets as they stand at that moment. Currency and Dates run first so the lookup tables
    ''' are ready for the reports.
    ''' </summary>
    Private Sub report()
        Currency()
        Dates()
        fillBOE()
        fillDutyAdviceSum()
        fillValidatedSum()
        fillValidatedSumExport()
        fillDutyCarTracking()
        fillPostEntries()
        fillDutyPayments()
        rptBOELevel.RefreshReport()
        ReportViewer1.RefreshReport()
        ReportViewer4.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' Also reached through PerformClick from the preset combo, so both routes run the identical
    ''' report sequence.
    ''' </summary>
    Private Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click
        report()
    End Sub
    ''' <summary>
    ''' Fills dtConsoReportsSum from selectDutyAdviceSummary for the picked range. Unlike most fill
    ''' methods here, it shows errors in a message box.
    ''' </summary>
    Sub fillDutyAdviceSum()
        Try

            dsNorrarix.dtConsoReportsSum.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectDutyAdviceSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With

                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(dsNorrarix.dtConsoReportsSum)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Fills dtPostEntries from selectPostEntryFiles. Exceptions are swallowed, leaving the cleared
    ''' table empty on failure.
    ''' </summary>
    Sub fillPostEntries()
        Try

            dsNorrarix.dtPostEntries.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectPostEntryFiles"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With

                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            Me.MySqlDataAdapter1.Fill(dsNorrarix.dtPostEntries)

        Catch ex As Exception
        Finally

            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Fills dtValidatedFiles from selectValidatedFilesSummary using the same shared command and
    ''' adapter. Errors are not reported.
    ''' </summary>
    Sub fillValidatedSum()
        Try

            dsNorrarix.dtValidatedFiles.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectValidatedFilesSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With

                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            Me.MySqlDataAdapter1.Fill(dsNorrarix.dtValidatedFiles)

        Catch ex As Exception
        Finally

            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Export counterpart of fillValidatedSum: same range and steps, but it reads
    ''' selectValidatedFilesSummaryExport into dtValidatedFilesExport.
    ''' </summary>
    Sub fillValidatedSumExport()
        Try

            dsNorrarix.dtValidatedFilesExport.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectValidatedFilesSummaryExport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With

                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            Me.MySqlDataAdapter1.Fill(dsNorrarix.dtValidatedFilesExport)

        Catch ex As Exception
        Finally

            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Fills dtBOEVehicleTracking from SelectVehicleTrackingByDutyDate, passing the same from and
    ''' to dates as the other summaries.
    ''' </summary>
    Sub fillDutyCarTracking()
        Try

            dsTracking.dtBOEVehicleTracking.Clear()

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectVehicleTrackingByDutyDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With

                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            Me.MySqlDataAdapter1.Fill(dsTracking.dtBOEVehicleTracking)

        Catch ex As Exception
        Finally

            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Builds a one-row table holding the chosen range so report layouts can print it. Clearing
    ''' first keeps it at exactly one row across repeated runs.
    ''' </summary>
    Sub Dates()
        Try

            dsInvoice.dtDates.Clear()

            Dim ColInvoiceNoFROMId As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim NewDefaultRow As DataRow = dsInvoice.Tables("dtDates").NewRow
            ' The dtDates table must have datefrom and dateto columns. A missing column throws,
            ' and the exception is swallowed, leaving the table empty.
            NewDefaultRow("datefrom") = dtpfrom.Value.Date
            NewDefaultRow("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(NewDefaultRow)

        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub UIBillOfEntryReports_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Loads the currency table with a plain text query. It uses a local command that shadows the
    ''' field, so the shared command is left untouched.
    ''' </summary>
    Private Sub Currency()

        Dim _cm As New MySqlCommand

        Try

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm

            End If
            Me.MySqlDataAdapter1.Fill(dsInvoice.dtCurrency)

        Catch ex As Exception
        Finally

            ' No parameters are added here, so only the connection is closed and the local command
            ' disposed.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
    End Sub

End Class
