' Builds a department totals report: the user picks a department and a date range, and one button
' fills several typed DataTables from MySQL stored procedures and then refreshes ReportViewer1.
' cboClientDate turns a named period such as "Last month" into from and to values on the two date
' pickers, which can also be edited by hand. On the button, ClientDates first writes the range
' into dsInvoice.dtDates. Each fill method then reads the pickers again, stores the range in the
' shared datefrom and dateto fields and runs its own procedure through the one MySqlDataAdapter1
' and the connection object mycon. DeptID is set only by cboDept and must be non-zero before any
' query runs.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports LansaVex

Public Class UIDepartmentBLTotalsMgt
    ''' <summary>
    ''' Shared by every fill method. Each one sets its command's Connection to mycon._cn and closes
    ''' it in Finally, so the next fill relies on mycon.connect returning True again before it
    ''' queries.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Every fill method overwrites these from the pickers before querying, so they hold the range
    ''' of the latest query and carry nothing over between clicks.
    ''' </summary>
    Dim datefrom, dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Zero means no department is chosen, and btnAllClients_Click refuses to query until
    ''' cboDept_SelectedIndexChanged sets a real ID.
    ''' </summary>
    Dim DeptID As Integer = 0

    Private Sub UIDepartmentInitiatedBLs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' cboDept has to hold LansaVex.dept items, because cboDept_SelectedIndexChanged casts
        ' SelectedItem to that type to get DeptID.
        lb.loaddepts(cboDept)

    End Sub
    ''' <summary>
    ''' Publishes the picked range as a single row of dsInvoice.dtDates. Clearing first keeps it to
    ''' one row even after repeated clicks, and only the date part of each picker is stored. Any
    ''' exception inside the Try is caught and discarded, which leaves dtDates empty but lets the
    ''' button handler carry on.
    ''' </summary>
    Public Sub ClientDates()
        Me.dsInvoice.dtDates.Clear()
        Try
            Dim Col10 As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            ' NewRow only creates a row with the table's schema. The row joins dtDates only when
            ' Rows.Add runs below.
            Dim Dr10 As DataRow = Me.dsInvoice.Tables("dtDates").NewRow
            Dr10("datefrom") = dtpCFromDate.Value.Date
            Dr10("dateto") = dtpCToDate.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(Dr10)

        Catch ex As Exception
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Maps the chosen period name onto the two pickers by exact text match. Text that matches no
    ''' branch leaves both pickers unchanged. Each range includes both ends, from the first to the
    ''' last day of the period. Nothing is queried here; the new values take effect only when
    ''' btnAllClients is clicked.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try
            Dim cm As Integer
            Dim firstDay As Integer
            Dim days As Integer
            Dim d1, d2 As Date

            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date
            ElseIf cboClientDate.Text = "This month" Then
                firstDay = 1
                ' DaysInMonth gives the last day number, so February in a leap year ends on the
                ' 29th and April on the 30th.
                days = Date.DaysInMonth(Now.Year, Now.Month)
                d1 = New Date(Now.Year, Now.Month, 1)
                d2 = New Date(Now.Year, Now.Month, days)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "This month to date" Then
                firstDay = 1
                days = Date.DaysInMonth(Now.Year, Now.Month)
                d1 = New Date(Now.Year, Now.Month, 1)
                ' Ends on today instead of on the month's last day.
                d2 = Date.Today
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so d1 is the last instant of the day before,
                ' 23:59:59.9999999. The later reads take .Value.Date, which turns it back into
                ' yesterday's date.
                Dim ts As TimeSpan = New TimeSpan(1)
                d1 = Now.Date.Subtract(ts)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d1
            ElseIf cboClientDate.Text = "Last month" Then
                firstDay = 1
                ' A month of 0 means today is in January, so the range rolls back to December of
                ' the previous year. In January, cm becomes 12 and yr becomes Now.Year - 1, which
                ' gives 1 Dec to 31 Dec.
                cm = Now.Month - 1
                Dim yr As Integer
                If cm = 0 Then
                    cm = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                d1 = New Date(yr, cm, 1)
                days = Date.DaysInMonth(yr, cm)
                d2 = New Date(yr, cm, days)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "Next month" Then
                firstDay = 1
                ' In December, cm reaches 13. That wraps to 1 with yr + 1, so the range is 1 Jan
                ' to 31 Jan of the following year.
                cm = Now.Month + 1
                Dim yr As Integer
                If cm > 12 Then
                    cm = cm - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If

                d1 = New Date(yr, cm, 1)
                days = Date.DaysInMonth(yr, cm)
                d2 = New Date(yr, cm, days)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "Next two months" Then
                firstDay = 1
                cm = Now.Month + 2
                Dim yr As Integer
                If cm > 12 Then
                    cm = cm - 12
                    yr = Now.Year + 1
                Else
                    yr = Now.Year
                End If

                ' The start is the first of next month, and AddMonths wraps December by itself.
                ' The end is the last day of the month after that. Worked through in November: cm
                ' = 13 wraps to 1 with yr + 1, so the range is 1 Dec to 31 Jan of the next year.
                d1 = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                days = Date.DaysInMonth(yr, cm)
                d2 = New Date(yr, cm, days)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "This year" Then
                ' The year, half-year and nine-month ranges use fixed calendar bounds of the
                ' current year, whatever today's month is.
                d1 = New Date(Now.Year, 1, 1)
                d2 = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "1st half year" Then
                d1 = New Date(Now.Year, 1, 1)
                d2 = New Date(Now.Year, 6, 30)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "2nd half year" Then
                d1 = New Date(Now.Year, 7, 1)
                d2 = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "1st nine months" Then
                d1 = New Date(Now.Year, 1, 1)
                d2 = New Date(Now.Year, 9, 30)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2

            ElseIf cboClientDate.Text = "Last year" Then
                d1 = New Date(Now.Year - 1, 1, 1)
                d2 = New Date(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "This year to date" Then
                d1 = New Date(Now.Year, 1, 1)
                d2 = Date.Today
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "Last year to date" Then
                d1 = New Date(Now.Year - 1, 1, 1)
                ' Ends on the same day and month one year back. On 29 February, AddYears(-1) gives
                ' 28 February.
                d2 = Date.Today.AddYears(-1)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "First Quarter" Then
                ' Quarters are calendar quarters of the current year, even when the chosen quarter
                ' is still in the future.
                d1 = New Date(Now.Year, 1, 1)
                d2 = New Date(Now.Year, 3, 31)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "Second Quarter" Then
                d1 = New Date(Now.Year, 4, 1)
                d2 = New Date(Now.Year, 6, 30)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "Third Quarter" Then
                d1 = New Date(Now.Year, 7, 1)
                d2 = New Date(Now.Year, 9, 30)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                d1 = New Date(Now.Year, 10, 1)
                d2 = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = d1
                dtpCToDate.Value = d2
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub KryptonPanel2_Paint(sender As Object, e As PaintEventArgs) Handles KryptonPanel2.Paint

    End Sub
    ''' <summary>
    ''' Order matters here. ClientDates runs first, then the eight fills, and only then
    ''' RefreshReport, so the viewer redraws after every table has been refilled. The fills run one
    ''' after another on the UI thread, each reconnecting through mycon, so the form does not
    ''' respond until the last one ends.
    ''' </summary>
    Private Sub btnAllClients_Click(sender As Object, e As EventArgs) Handles btnAllClients.Click
        ' While DeptID is still 0, nothing is queried and the report is not refreshed.
        If DeptID = 0 Then
            MsgBox("Please select Department")
        Else
            ClientDates()

            fillDT()
            fillDT5()
            fillDTNewClient()
            fillDTMonthNewClients()
            fillDTNewQuarterClients()
            fillDTMonthTotals()
            fillDTQuarterTotals()
            fillDTAllTotals()

            ' Called once, after all fills, so the report redraws with every table in its new
            ' state.
            ReportViewer1.RefreshReport()
        End If

    End Sub
    ''' <summary>
    ''' This is the pattern every fill method follows. Clear the target table, bind a stored
    ''' procedure with the range and department, then fill. The parameter names must match the
    ''' procedure's own parameter names. Errors are shown in a message box, and the failed table
    ''' stays empty in the report.
    ''' </summary>
    Public Sub fillDT()
        ' Fills dsTracking.dtBOELevel from SelectBLEntriesByDept. Of the fills the button runs,
        ' this is the one that targets dsTracking; the rest target DsManagement.
        Dim cmd As New MySqlCommand

        ' Only the date parts are passed, so both bounds are midnight values. Whether the end day
        ' counts in full depends on the procedure.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsTracking.dtBOELevel.Clear()
        Try
            ' When mycon.connect is False, the method shows no message and leaves the just-cleared
            ' table empty.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectBLEntriesByDept"
                    .CommandType = CommandType.StoredProcedure
                    ' AddWithValue infers the MySQL type from the .NET value, so the dates go as
                    ' date-time values and DeptID as an integer.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)

                End With
                ' The shared adapter keeps whichever command was set last. Every fill replaces it
                ' before calling Fill, so no fill runs another's procedure.
                MySqlDataAdapter1.SelectCommand = cmd
                ' Fill opens a closed connection itself. Result columns that the typed table lacks
                ' are added to it under the adapter's default schema handling.
                MySqlDataAdapter1.Fill(dsTracking.dtBOELevel)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection is set only when mycon.connect succeeded, so the check skips the call
            ' when no query ran. Closing it closes mycon._cn itself, because the command holds
            ' that same connection object.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dsTracking.dtBOELevel1 from its own procedure, with the same three parameters as
    ''' fillDT. It also writes datefrom and dateto and replaces the adapter's SelectCommand, so it
    ''' must not run while another fill is in progress.
    ''' </summary>
    Public Sub fillDTNewClients()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsTracking.dtBOELevel1.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectBLEntriesByDeptPeriodClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtBOELevel1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills DsManagement.dtClearedByClient from mktSelectContainersByClients. The button runs it
    ''' second, straight after the tracking table.
    ''' </summary>
    Public Sub fillDT5()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtClearedByClient.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtClearedByClient)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Calls mktSelectContainersByAllClients and fills dtClearedByNewClient. Rows from the previous
    ''' click are gone because the table is cleared first.
    ''' </summary>
    Public Sub fillDTNewClient()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtClearedByNewClient.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByAllClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtClearedByNewClient)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtDeptExistingBusinessClients from mktSelectContainersByOldClients. It reads the
    ''' pickers directly, so it does not need ClientDates to have run.
    ''' </summary>
    Public Sub fillDTOldClient()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtDeptExistingBusinessClients.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByOldClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtDeptExistingBusinessClients)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtDeptByMonthOldClient. Any grouping by month happens inside the procedure, because
    ''' this method passes only the range and DeptID.
    ''' </summary>
    Public Sub fillDTOldMonthClients()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtDeptByMonthOldClient.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByMonthOldClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtDeptByMonthOldClient)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtDeptByQuarterNewClient from the all-clients quarter procedure. The range is passed
    ''' as picked and is not snapped to quarter bounds here.
    ''' </summary>
    Public Sub fillDTNewQuarterClients()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtDeptByQuarterNewClient.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByQuarterAllClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtDeptByQuarterNewClient)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtDeptByQuarterTotal. The button runs it after the month totals and before the overall
    ''' totals.
    ''' </summary>
    Public Sub fillDTQuarterTotals()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtDeptByQuarterTotal.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByQuarterTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtDeptByQuarterTotal)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The last fill the button runs. It fills dtDeptByAllTotal right before the report is
    ''' refreshed.
    ''' </summary>
    Public Sub fillDTAllTotals()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtDeptByAllTotal.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByAllTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtDeptByAllTotal)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Targets dtDeptByMonthTotal1 in DsManagement. Renaming that typed table requires matching
    ''' changes in both the Clear call and the Fill call.
    ''' </summary>
    Public Sub fillDTMonthTotals()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtDeptByMonthTotal1.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByMonthTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtDeptByMonthTotal1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtDeptByQuarterOldClient from mktSelectContainersByQuarterOldClients, using the same
    ''' range and department parameters as the other fills.
    ''' </summary>
    Public Sub fillDTOldQuarterClients()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtDeptByQuarterOldClient.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByQuarterOldClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtDeptByQuarterOldClient)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Runs mktSelectContainersByMonthAllClients to fill dtDeptByMonthNewClient. The button calls
    ''' it before the quarter and total fills.
    ''' </summary>
    Public Sub fillDTMonthNewClients()
        Dim cmd As New MySqlCommand

        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsManagement.dtDeptByMonthNewClient.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByMonthAllClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pDeptID", DeptID)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsManagement.dtDeptByMonthNewClient)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reads deptid from the selected LansaVex.dept. When the item is Nothing or of another type,
    ''' the cast or member access throws and the catch ignores it. DeptID then keeps its previous
    ''' value, so a cleared combo does not reset it to 0.
    ''' </summary>
    Private Sub cboDept_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDept.SelectedIndexChanged
        Try
            DeptID = CType(cboDept.SelectedItem, LansaVex.dept).deptid
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboClientDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClientDate.SelectedIndexChanged

    End Sub
End Class
